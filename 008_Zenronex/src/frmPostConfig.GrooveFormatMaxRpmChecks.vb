Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds the grooving block in txtSpecialCode from checkbox items 1 to 15, so the array must
	''' hold items at indexes 1 through 15; item 0 is never read. Example: with only items 3 and 5
	''' ticked the text is the separator line, ":OPERID=LATHE_GROOVING", ":OPERLIST=coolant",
	''' ":OPERLIST=direct rpm", ":OPEREND".
	''' </summary>
	Private Sub chkGroove_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGroove.CheckStateChanged
		' Whichever box raised the event, the text is rebuilt from the states of all fifteen
		' items, so the result depends only on what is ticked now and not on which box changed.
		Dim Index As Short = chkGroove.GetIndex(eventSender)
		' Assigning rather than appending discards the previous block, so toggling a box
		' repeatedly never duplicates lines.
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		' The OPERID line comes straight after the separator, so every grooving block opens with
		' the same two lines, whatever is ticked.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_GROOVING" & vbCrLf
		' Each test compares against Unchecked rather than Checked, so a box in the Indeterminate
		' state also adds its line.
		If chkGroove.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		' Lines are appended in index order, not in the order the boxes were ticked. Ticking item
		' 2 and then item 1 still puts tool tip center above abs inc.
		If chkGroove.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkGroove.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkGroove.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkGroove.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkGroove.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkGroove.Item(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkGroove.Item(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkGroove.Item(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		' Items 10 and 11 add the work coord and sub work coord lines. Each item adds its own
		' single fixed line and nothing else, so a text change here changes only that line of the
		' block.
		If chkGroove.Item(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkGroove.Item(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		End If
		If chkGroove.Item(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkGroove.Item(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkGroove.Item(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		' Item 15 is the last item read. A new item would produce no line until a matching test is
		' added both here and in the Enter handler.
		If chkGroove.Item(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' OPEREND is written even when nothing is ticked, so the block always has its closing
		' line.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Same build as the check handler, run when focus enters a box so the preview shows the
	''' current state before anything is toggled. Both handlers must be changed together when an
	''' item is added.
	''' </summary>
	Private Sub chkGroove_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGroove.Enter
		' Entering a box changes no check state, so moving focus in and out repeatedly gives the
		' same text each time.
		Dim Index As Short = chkGroove.GetIndex(eventSender)
		' The assignment replaces whatever txtSpecialCode held before, whether it came from this
		' handler, the check handler or typing in the box.
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_GROOVING" & vbCrLf
		' Uses the same Unchecked comparison as the check handler, so the preview and the rebuilt
		' block agree for all three check states.
		If chkGroove.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkGroove.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkGroove.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkGroove.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkGroove.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkGroove.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkGroove.Item(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkGroove.Item(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkGroove.Item(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkGroove.Item(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkGroove.Item(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		End If
		If chkGroove.Item(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkGroove.Item(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkGroove.Item(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkGroove.Item(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' As in the check handler, the closing line is added unconditionally. With nothing ticked
		' the block is three lines: separator, OPERID and OPEREND.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Carriage return (13) moves focus to the next item in index order; item 15 wraps back to item
	''' 1.
	''' </summary>
	Private Sub chkGroove_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkGroove.KeyPress
		' Option Strict Off lets this Short be compared directly with the Keys.Return enum value
		' below.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Index picks which of the fifteen boxes has focus. An index outside 1 to 15 matches none
		' of the tests, and Enter then moves nothing.
		Dim Index As Short = chkGroove.GetIndex(eventSender)
		' Any key other than Enter skips the whole chain and is passed back unchanged at the end.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' These are separate If statements rather than ElseIf. Index has one value, so at most
			' one matches and focus moves once per key press. For example, Enter on item 4 focuses
			' item 5.
			If Index = 1 Then
				chkGroove.Item(2).Focus()
			End If
			If Index = 2 Then
				chkGroove.Item(3).Focus()
			End If
			If Index = 3 Then
				chkGroove.Item(4).Focus()
			End If
			If Index = 4 Then
				chkGroove.Item(5).Focus()
			End If
			If Index = 5 Then
				chkGroove.Item(6).Focus()
			End If
			If Index = 6 Then
				chkGroove.Item(7).Focus()
			End If
			If Index = 7 Then
				chkGroove.Item(8).Focus()
			End If
			If Index = 8 Then
				chkGroove.Item(9).Focus()
			End If
			If Index = 9 Then
				chkGroove.Item(10).Focus()
			End If
			If Index = 10 Then
				chkGroove.Item(11).Focus()
			End If
			If Index = 11 Then
				chkGroove.Item(12).Focus()
			End If
			If Index = 12 Then
				chkGroove.Item(13).Focus()
			End If
			If Index = 13 Then
				chkGroove.Item(14).Focus()
			End If
			If Index = 14 Then
				chkGroove.Item(15).Focus()
			End If
			' This branch closes the cycle, so repeated Enter presses walk items 1 to 15 and start
			' again at 1.
			If Index = 15 Then
				chkGroove.Item(1).Focus()
			End If
		End If
		' The key is handed back unchanged. It is marked handled only when KeyAscii is 0, which
		' here happens only for a NUL character; setting KeyAscii to 0 earlier in the handler
		' would swallow the key.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the integer format lines in txtHeaderCode. Unlike the operation lists, both lines
	''' are always written, with TRUE or FALSE. Example: first box ticked and second not gives
	''' ":INT_LEADING=TRUE" then ":INT_TRAILING=FALSE".
	''' </summary>
	Private Sub chkIntFormat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.CheckStateChanged
		' As in the grooving handler, the text comes from both boxes, not only the one that fired.
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		' While the help cursor is showing, the header text is left as it was, even though the box
		' has already changed state.
		If Me.Cursor Is Cursors.Help Then Exit Sub
		' Cleared first so the two lines replace the previous ones rather than following them.
		txtHeaderCode.Text = ""
		' Item 1 alone decides the leading line. Only Unchecked gives FALSE, so an Indeterminate
		' box writes TRUE.
		If chkIntFormat.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=FALSE" & vbCrLf
		End If
		' Item 2 decides the trailing line, which is written second. For example, both boxes
		' unticked gives ":INT_LEADING=FALSE" and then ":INT_TRAILING=FALSE", each ending in a
		' line break.
		If chkIntFormat.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=FALSE" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Same build as the check handler, run when focus enters a box, including the early exit under
	''' the help cursor.
	''' </summary>
	Private Sub chkIntFormat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.Enter
		' Index is taken for the box that gained focus, but the text below is built from both
		' items.
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		If Me.Cursor Is Cursors.Help Then Exit Sub
		' Clearing before the two appends makes the result exactly two lines. For example, both
		' ticked gives ":INT_LEADING=TRUE" and ":INT_TRAILING=TRUE".
		txtHeaderCode.Text = ""
		If chkIntFormat.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=FALSE" & vbCrLf
		End If
		If chkIntFormat.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=FALSE" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Handles key presses for both integer-format boxes. The typed character is handed back to the
	''' event whether or not the help cursor is showing.
	''' </summary>
	Private Sub chkIntFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkIntFormat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		' In help mode Enter does not move focus; otherwise it alternates between the two boxes.
		If Me.Cursor IsNot Cursors.Help Then
			' Index 1 goes to 2 and index 2 goes back to 1. Any other index leaves focus where it
			' is.
			If KeyAscii = System.Windows.Forms.Keys.Return Then
				If Index = 1 Then
					chkIntFormat.Item(2).Focus()
				End If
				If Index = 2 Then
					chkIntFormat.Item(1).Focus()
				End If
			End If
		End If
		' The write-back happens after any focus change, so the original key still reaches the
		' event.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the whole setup attribute block from every setup checkbox, not only this one, and
	''' replaces txtSetupCode with it. Ticking this box puts 3000 in txtMaxrpm and unticking empties
	''' it, overwriting whatever was typed there.
	''' </summary>
	Private Sub chkMaxrpm_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMaxrpm.CheckStateChanged
		' This test is the same one that decides, further down, whether the maximum rpm entry is
		' written. The entry therefore appears exactly when txtMaxrpm has just been filled.
		If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			' Each state change to ticked resets the box to 3000, so untick and re-tick also
			' replace a typed value.
			txtMaxrpm.Text = "3000"
		Else
			' Unticking empties the box, and the same unticked state keeps the maximum rpm entry
			' out of the block below. No empty default is written for it.
			txtMaxrpm.Text = ""
		End If
		
		' txtMaxrpm must be set above before this block is built, because the maximum rpm entry
		' copies its text. Setup is assigned here rather than appended, so each rebuild starts
		' from an empty block and no entries repeat.
		Setup = "*-----------------------------------" & vbCrLf
		' Four fixed header lines follow the separator. With no box ticked the whole block is
		' eight lines: separator, ATTRNAME, ATTRTYPE, ATTRSEL, ATTRTITLE, ATTRUSED, ATTRDEFAULT
		' and ATTREND.
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Entries appear in this fixed order whatever order the boxes were ticked in. Each ticked
		' box adds a name line followed at once by its default line.
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			' Example: with only this box ticked and txtSetupProDefault holding 1000, the entries
			' between header and footer are ":ATTRLIST=program number" and ":ATTRLISTDEF=1000".
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			' Each ATTRLISTDEF line copies the text box as typed. An empty box gives a bare
			' ":ATTRLISTDEF=", and a line break inside the text would split the entry across
			' lines.
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		' The chkCoord and txtCoord pair writes the entry named chord length. The written name
		' comes from this string literal, not from the control.
		If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		' Preset entries come in groups of four: rear1, front1, rear2 and front2, each as main Z,
		' sub Z, main X and sub X. The front groups write w and u names although their controls
		' carry Z and X.
		If chkRear1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		If chkRear1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
		End If
		If chkRear1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
		End If
		If chkRear1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
		End If
		' chkFront1MainZPreset writes the w preset entry and, two tests later,
		' chkFront1MainXPreset writes u preset. The sub boxes add a sub prefix.
		If chkFront1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
		End If
		If chkFront1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
		End If
		If chkFront1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
		End If
		If chkFront1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
		End If
		' The rear2 and front2 boxes repeat the same four-box pattern, with rear2 or front2 added
		' in front of the entry name.
		If chkRear2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
		End If
		If chkRear2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
		End If
		If chkRear2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
		End If
		If chkRear2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
		End If
		If chkFront2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
		End If
		If chkFront2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
		End If
		If chkFront2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
		End If
		If chkFront2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
		End If
		' In this handler the default written here is 3000 whenever the entry appears, since
		' txtMaxrpm was set to that a few steps above.
		If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If chkCustomerName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		' The date default is whatever txtDate holds; nothing here fills in or formats a date.
		If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The used and default flags and ATTREND close the block even when no box is ticked,
		' leaving only the header and footer lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Setup is not declared in this handler, so the built block stays in that shared variable
		' after return as well as being shown in txtSetupCode.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Runs when focus enters the box and rebuilds the same setup block as the check handler, so
	''' the preview matches the current boxes on arrival. Its first step sets txtMaxrpm to 3000 only
	''' if it is empty, so a value typed there is kept when this box is entered while ticked.
	''' </summary>
	Private Sub chkMaxrpm_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMaxrpm.Enter
		' Example: ticked with 4500 typed in txtMaxrpm keeps 4500 and later writes
		' ":ATTRLISTDEF=4500", where the check handler would have written 3000.
		If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			If txtMaxrpm.Text = "" Then txtMaxrpm.Text = "3000"
		Else
			' Unticked still empties the box, exactly as in the check handler.
			txtMaxrpm.Text = ""
		End If
		
		' From here to the end the build matches the check handler line for line, so any new setup
		' entry must be added to both.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkRear1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		If chkRear1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
		End If
		If chkRear1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
		End If
		If chkRear1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
		End If
		If chkFront1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
		End If
		If chkFront1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
		End If
		If chkFront1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
		End If
		If chkFront1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
		End If
		If chkRear2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
		End If
		If chkRear2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
		End If
		If chkRear2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
		End If
		If chkRear2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
		End If
		If chkFront2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
		End If
		If chkFront2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
		End If
		If chkFront2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
		End If
		If chkFront2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
		End If
		' Here the default is whatever txtMaxrpm holds after the first step, which may be a typed
		' value rather than 3000.
		If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If chkCustomerName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Each time focus enters, both the shared Setup and txtSetupCode are overwritten, so any
		' edits made directly in txtSetupCode are discarded.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Handles keys for the single maximum rpm box. Every key, Enter included, is handed back to
	''' the box unchanged after any focus move.
	''' </summary>
	Private Sub chkMaxrpm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMaxrpm.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Enter jumps to chkPartNumber, the entry that follows maximum rpm in the setup block.
			chkPartNumber.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Builds the LATHE_MISC block into txtTurningCode with the same fifteen items and order as the
	''' grooving block. The two lists are written out separately, so a change to one does not carry
	''' over to the other.
	''' </summary>
	Private Sub chkMisc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMisc.CheckStateChanged
		' Any chkMisc box raising the event rebuilds the block from all fifteen items.
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		' Assigned, not appended, so each event replaces the entire contents of txtTurningCode
		' with a fresh block.
		txtTurningCode.Text = "*-----------------------------------" & vbCrLf
		txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_MISC" & vbCrLf
		' Same Unchecked comparison as the grooving block, so an Indeterminate box also adds its
		' line.
		If chkMisc.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkMisc.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkMisc.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkMisc.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		' Example: with items 3 and 5 ticked the block is the separator, ":OPERID=LATHE_MISC",
		' ":OPERLIST=coolant", ":OPERLIST=direct rpm" and ":OPEREND".
		If chkMisc.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkMisc.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkMisc.Item(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkMisc.Item(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkMisc.Item(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkMisc.Item(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkMisc.Item(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		End If
		If chkMisc.Item(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkMisc.Item(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkMisc.Item(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkMisc.Item(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' The closing line is added every time. With nothing ticked the block is three lines:
		' separator, OPERID and OPEREND.
		txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
	End Sub
End Class
