' Builds preview text for the post configuration form from groups of check boxes. Each group's
' CheckStateChanged and Enter handlers rebuild a block of tagged lines and write it into a text
' box, while the KeyDown/KeyPress handlers move focus around the group when Enter is pressed.
' txtHeaderCode is cleared and rewritten by three groups and txtMillCode by two, so whichever
' group fired last decides what those previews show. The setup block is built in the form-level
' Setup field from many check box and text box pairs and then copied to txtSetupCode. The
' stop-code handlers set the M00/M01 labels and the attach block in txtAttachCode. Because each
' Enter handler repeats its group's rebuild, simply focusing a group refreshes its preview from
' the current check states.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Rebuilds txtHeaderCode from the two integer-format boxes whenever the group gains focus, so
    ''' the preview shows this group rather than whichever header group was touched last. Boxes 1
    ''' and 2 each give exactly one TRUE/FALSE line; with only box 1 checked the text is
    ''' ":INT_LEADING=TRUE" then ":INT_TRAILING=FALSE".
    ''' </summary>
    Private Sub chkIntFormat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.Enter
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		' In help-cursor mode the handler returns before clearing, so the header preview stays as
		' it was.
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then Exit Sub
		' Clearing first makes the appends below produce a fresh two-line block instead of growing
		' on each focus.
		txtHeaderCode.Text = ""
		
		' Any state other than Unchecked counts as set, so an Indeterminate box also writes TRUE.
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
    ''' Enter on box 1 moves focus to box 2, and Enter on box 2 moves it back to box 1, a two-box
    ''' cycle. Focus is not moved while the help cursor is showing.
    ''' </summary>
    Private Sub chkIntFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkIntFormat.KeyPress
		' The Enter key produces character code 13, which equals Keys.Return, so the comparison
		' below detects it.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Index tells which of the two boxes received the key and so picks the box to focus next.
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		If Me.Cursor IsNot System.Windows.Forms.Cursors.Help Then
			If KeyAscii = System.Windows.Forms.Keys.Return Then
				If Index = 1 Then
					chkIntFormat.Item(2).Focus()
				End If
				If Index = 2 Then
					chkIntFormat.Item(1).Focus()
				End If
			End If
		End If
		' Writing the code back leaves the character unchanged. The key is marked handled only
		' when the code is 0, which is how this pattern swallows a key.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Rebuilds the whole MILL_LACE block in txtMillCode on every check change: a separator, the
    ''' OPERID line, one OPERLIST line per checked box in fixed order 1 to 5, then OPEREND. With
    ''' boxes 1 and 3 checked the list lines are "abs inc" then "coolant", whatever order they were
    ''' checked in.
    ''' </summary>
    Private Sub chkLace_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLace.CheckStateChanged
		Dim Index As Short = chkLace.GetIndex(eventSender)
		
		' Assigning instead of appending discards whatever the MILL_MISC handlers last wrote,
		' since both groups share txtMillCode.
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_LACE" & vbCrLf
		' Each box adds at most one line, so five checked boxes give five OPERLIST lines.
		If chkLace.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If 
		If chkLace.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If 
		If chkLace.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If 
		If chkLace.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If 
		If chkLace.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If 
		' OPEREND is written even when no box is checked, leaving a block with only the separator,
		' OPERID and OPEREND lines.
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
    ''' <summary>
    ''' Produces the same output as the check-change handler, so focusing the group alone switches
    ''' the mill preview to the lace block.
    ''' </summary>
    Private Sub chkLace_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLace.Enter
		Dim Index As Short = chkLace.GetIndex(eventSender)
		
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_LACE" & vbCrLf
		
		If chkLace.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If 
		If chkLace.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If 
		If chkLace.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If 
		If chkLace.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If 
		If chkLace.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If 
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Enter cycles focus 1→2→3→4→5→1 through the five lace boxes; other keys get no special
	''' handling.
	''' </summary>
	Private Sub chkLace_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkLace.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData holds the modifier flags above the low 16 bits. Dividing by &H10000 shifts them
		' down so Shift gives 1, Control 2 and Alt 4; for example, Ctrl+Enter yields 2.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkLace.GetIndex(eventSender)
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkLace.Item(2).Focus()
			End If
			If Index = 2 Then
				chkLace.Item(3).Focus()
			End If
			If Index = 3 Then
				chkLace.Item(4).Focus()
			End If
			If Index = 4 Then
				chkLace.Item(5).Focus()
			End If
			If Index = 5 Then
				chkLace.Item(1).Focus()
			End If
		End If
	End Sub
	
	''' <summary>
	''' Enter moves focus from box 1 to 2 and from 2 to 3. On box 3 it does nothing, so unlike the
	''' other groups the order does not wrap around.
	''' </summary>
	Private Sub chkMacro_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkMacro.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkMacro.GetIndex(eventSender)
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkMacro.Item(2).Focus()
			End If
			If Index = 2 Then
				chkMacro.Item(3).Focus()
			End If
		End If
	End Sub
	
    ''' <summary>
    ''' Rebuilds txtHeaderCode with one line per rotation axis X, Y and Z. Each line is TRUE when
    ''' its box is not Unchecked and FALSE otherwise; only Y checked gives X=FALSE, Y=TRUE, Z=FALSE.
    ''' </summary>
    Private Sub chkMacroRotate_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMacroRotate.CheckStateChanged
		Dim Index As Short = chkMacroRotate.GetIndex(eventSender)
		
		' Clearing here replaces any integer-format or number-format lines in the shared header
		' preview.
		txtHeaderCode.Text = ""
		
		If chkMacroRotate.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=FALSE" & vbCrLf
		End If 
		If chkMacroRotate.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=FALSE" & vbCrLf
		End If 
		If chkMacroRotate.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=FALSE" & vbCrLf
		End If 
	End Sub
	
    ''' <summary>
    ''' Repeats the rotation rebuild on focus, so entering this group switches the header preview to
    ''' the rotation lines. Unlike chkIntFormat_Enter, it has no help-cursor check.
    ''' </summary>
    Private Sub chkMacroRotate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMacroRotate.Enter
		Dim Index As Short = chkMacroRotate.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		
		If chkMacroRotate.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=FALSE" & vbCrLf
		End If 
		If chkMacroRotate.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=FALSE" & vbCrLf
		End If 
		If chkMacroRotate.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=FALSE" & vbCrLf
		End If 
	End Sub
	
    ''' <summary>
    ''' Enter cycles focus 1→2→3→1 among the rotation boxes; there is no help-cursor guard here.
    ''' </summary>
    Private Sub chkMacroRotate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMacroRotate.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkMacroRotate.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkMacroRotate.Item(2).Focus()
			End If
			If Index = 2 Then
				chkMacroRotate.Item(3).Focus()
			End If
			If Index = 3 Then
				chkMacroRotate.Item(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Same block shape as the lace handler but tagged MILL_MISC. Both write the same five OPERLIST
    ''' names in the same order, so the only difference in output is the OPERID line.
    ''' </summary>
    Private Sub chkMisc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMisc.CheckStateChanged
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		
		' Overwrites txtMillCode, replacing any MILL_LACE block shown there.
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MISC" & vbCrLf
		
		If chkMisc.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If 
		If chkMisc.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If 
		If chkMisc.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If 
		If chkMisc.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If 
		If chkMisc.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If 
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
    ''' <summary>
    ''' Refreshes the MILL_MISC block when the group gains focus, matching the check-change output
    ''' line for line.
    ''' </summary>
    Private Sub chkMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMisc.Enter
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MISC" & vbCrLf
		
		If chkMisc.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If 
		If chkMisc.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If 
		If chkMisc.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If 
		If chkMisc.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If 
		If chkMisc.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If 
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Enter cycles focus 1→2→3→4→5→1 through the misc boxes.
	''' </summary>
	Private Sub chkMisc_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkMisc.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkMisc.Item(2).Focus()
			End If
			If Index = 2 Then
				chkMisc.Item(3).Focus()
			End If
			If Index = 3 Then
				chkMisc.Item(4).Focus()
			End If
			If Index = 4 Then
				chkMisc.Item(5).Focus()
			End If
			If Index = 5 Then
				chkMisc.Item(1).Focus()
			End If
		End If
	End Sub
	
    ''' <summary>
    ''' Unlike the other groups, only the box that fired contributes. Each branch assigns
    ''' txtMiscCode outright, so the preview shows a single line for that box and drops the lines of
    ''' the other two. Checking box 2 shows ":C: HOLD_Z_DOWN_FLAG=1", and unchecking it shows "=0".
    ''' </summary>
    Private Sub chkMMisc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMMisc.CheckStateChanged
		Dim Index As Short = chkMMisc.GetIndex(eventSender)
		
		'-Work_Coord_Config
		If Index = 1 Then
			If chkMMisc.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=YES" & vbCrLf
			Else 
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=NO" & vbCrLf
			End If 
		End If 
		
		'-Hold_Z_Down_Flag
		If Index = 2 Then
			' This flag is written as 1/0, while the other two boxes use YES/NO.
			If chkMMisc.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=1" & vbCrLf
			Else 
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=0" & vbCrLf
			End If 
		End If 
		
		'-End_of_Tape_Preload
		If Index = 3 Then
			If chkMMisc.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=YES" & vbCrLf
			Else 
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=NO" & vbCrLf
			End If 
		End If 
	End Sub
	
    ''' <summary>
    ''' Focusing a box shows that box's single line, the same one its check change would show.
    ''' </summary>
    Private Sub chkMMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMMisc.Enter
		Dim Index As Short = chkMMisc.GetIndex(eventSender)
		
		'-Work_Coord_Config
		If Index = 1 Then
			If chkMMisc.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=YES" & vbCrLf
			Else 
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=NO" & vbCrLf
			End If 
		End If 
		
		'-Hold_Z_Down_Flag
		If Index = 2 Then
			If chkMMisc.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=1" & vbCrLf
			Else 
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=0" & vbCrLf
			End If 
		End If 
		
		'-End_of_Tape_Preload
		If Index = 3 Then
			If chkMMisc.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=YES" & vbCrLf
			Else 
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=NO" & vbCrLf
			End If 
		End If 
	End Sub
	
    ''' <summary>
    ''' Enter cycles focus 1→2→3→1 among these three boxes.
    ''' </summary>
    Private Sub chkMMisc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMMisc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkMMisc.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkMMisc.Item(2).Focus()
			End If
			If Index = 2 Then
				chkMMisc.Item(3).Focus()
			End If
			If Index = 3 Then
				chkMMisc.Item(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Builds the three header lines LEADING, TRAILING and DECIMAL from boxes 1 to 3. With boxes 1
    ''' and 3 checked the result is LEADING=TRUE, TRAILING=FALSE, DECIMAL=TRUE.
    ''' </summary>
    Private Sub chkNumFormat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNumFormat.CheckStateChanged
		Dim Index As Short = chkNumFormat.GetIndex(eventSender)
		
		' Clears the shared header preview, so any integer-format or rotation lines are replaced.
		txtHeaderCode.Text = ""
		
		If chkNumFormat.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
		End If 
		
		If chkNumFormat.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
		End If 
		
		If chkNumFormat.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
		End If
	End Sub
	
    ''' <summary>
    ''' Focus-time copy of the number-format rebuild, so entering the group shows its three lines.
    ''' </summary>
    Private Sub chkNumFormat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNumFormat.Enter
		Dim Index As Short = chkNumFormat.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		
		If chkNumFormat.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
		End If 
		
		If chkNumFormat.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
		End If 
		
		If chkNumFormat.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf
		Else 
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
		End If
	End Sub
	
    ''' <summary>
    ''' Enter cycles focus 1→2→3→1 among the number-format boxes.
    ''' </summary>
    Private Sub chkNumFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkNumFormat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkNumFormat.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkNumFormat.Item(2).Focus()
			End If
			If Index = 2 Then
				chkNumFormat.Item(3).Focus()
			End If
			If Index = 3 Then
				chkNumFormat.Item(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Toggling the box enables or disables button 120 of cmdCode. It also seeds txtOperationNumber
    ''' with "1" when checked or empties it when unchecked. Then it rebuilds the setup attribute
    ''' block into the form-level Setup string and shows it in txtSetupCode.
    ''' </summary>
    Private Sub chkOperationNumber_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.CheckStateChanged
		If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(120).Enabled = True
			' Set before the block is built so the operation description entry below picks up the
			' new value; checking the box yields ":ATTRLISTDEF=1".
			txtOperationNumber.Text = "1"
		Else
			cmdCode(120).Enabled = False
			txtOperationNumber.Text = ""
		End If

		' Setup is a form-level field, so the block built here stays in it after the text box is
		' filled.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		' Each checked setting adds an ATTRLIST name line followed by an ATTRLISTDEF line with its
		' text box's current text, in this fixed order. An empty text box gives a bare
		' ":ATTRLISTDEF=".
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
		If chkSetupThick.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If 
		If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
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
		' This pair is present exactly when the operation number box is checked, and carries "1"
		' right after checking.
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
		If chkHeadLength.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If 
		If chkMaxArcDeviation.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If 
		' The closing ATTRUSED, ATTRDEFAULT and ATTREND lines are added even when no setting is
		' checked, leaving a block with only its header and footer.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
    ''' <summary>
    ''' Same rebuild as the check-change handler, triggered on focus.
    ''' </summary>
    Private Sub chkOperationNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.Enter
		' Entering the box keeps an operation number already typed while it is checked.
		If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(120).Enabled = True
		Else
			cmdCode(120).Enabled = False
			' Clearing here means an unchecked box never leaves a number in the text box or the
			' setup block.
			txtOperationNumber.Text = ""
		End If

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
		If chkSetupThick.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If 
		If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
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
		' When checked, this entry carries whatever txtOperationNumber holds now, which may differ
		' from "1" if the user edited it.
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
		If chkHeadLength.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If 
		If chkMaxArcDeviation.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If 
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
	Private Sub chkOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkOperationNumber.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The Up or Down arrow key sends focus to the operation number text box. Other keys are left to
		' the default handling.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtOperationNumber.Focus()
	End Sub
	
    ''' <summary>
    ''' Enter on the operation number box moves focus on to chkDate.
    ''' </summary>
    Private Sub chkOperationNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperationNumber.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkDate.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Box 1 drives the program-stop label (M00) and box 2 the optional-stop label (M01); only the
    ''' label of the box that fired changes. After that, the attach block is rebuilt from both
    ''' boxes.
    ''' </summary>
    Private Sub chkOperCW_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperCW.CheckStateChanged
		Dim Index As Short = chkOperCW.GetIndex(eventSender)
		If Index = 1 Then
			If chkOperCW.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				lblProStop.Text = "M00"
			Else 
				lblProStop.Text = ""
			End If 
		End If 
		If Index = 2 Then
			If chkOperCW.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				lblOptStop.Text = "M01"
			Else 
				lblOptStop.Text = ""
			End If 
		End If 
		' CheckState values are Unchecked 0, Checked 1 and Indeterminate 2, so the bitwise Or is
		' nonzero when at least one box is not Unchecked. For example, 1 Or 0 = 1 writes the
		' block, and 0 Or 0 = 0 clears it.
		If (chkOperCW.Item(1).CheckState Or chkOperCW.Item(2).CheckState) <> 0 Then
			AttachCW = ""
			' This separator is longer than the one used in the mill and setup blocks.
			AttachCW = "*----------------------------------------------------------" & vbCrLf
			AttachCW = AttachCW & ":OPERID=Post Program Stop" & vbCrLf
			AttachCW = AttachCW & ":OPERLIST=tape output" & vbCrLf
			AttachCW = AttachCW & ":OPEREND" & vbCrLf
		Else 
			AttachCW = ""
		End If 
		' Written on both branches, so unchecking both boxes empties txtAttachCode.
		txtAttachCode.Text = AttachCW
	End Sub
	
	''' <summary>
	''' Only writes the key back; pressing Enter here does not move focus, unlike the other groups.
	''' </summary>
	Private Sub chkOperCW_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperCW.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkOperCW.GetIndex(eventSender)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Updates only the M01 label from box 2 of chkOperCW and builds the same four-line block as
	''' chkOperCW_CheckStateChanged. It stores the block in the form-level Attach field rather than
	''' AttachCW before showing it in txtAttachCode.
	''' </summary>
	Private Sub chkOptStop_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If chkOperCW.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			lblOptStop.Text = "M01"
		Else 
			lblOptStop.Text = ""
		End If 
		
		' Same Or test as in chkOperCW_CheckStateChanged: either stop box being set produces the
		' block.
		If (chkOperCW.Item(1).CheckState Or chkOperCW.Item(2).CheckState) <> 0 Then
			Attach = ""
			Attach = "*----------------------------------------------------------" & vbCrLf
			Attach = Attach & ":OPERID=Post Program Stop" & vbCrLf
			Attach = Attach & ":OPERLIST=tape output" & vbCrLf
			Attach = Attach & ":OPEREND" & vbCrLf
		Else 
			Attach = ""
		End If 
		
		txtAttachCode.Text = Attach
	End Sub
	
    ''' <summary>
    ''' Enter sends focus to box 2 of chkOperCW, the box that drives the M01 label.
    ''' </summary>
    Private Sub chkOptStop_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)

		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		If KeyAscii = System.Windows.Forms.Keys.Return Then chkOperCW.Item(2).Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
