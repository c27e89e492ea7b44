' Builds the text blocks that describe machining operations and lets the user insert code snippets
' into a section editor. Each drilling or 3D-milling check-box group writes a block into a text
' box it shares with other groups: a dash line, an OPERID line, for drilling an OPERSUB line, one
' OPERLIST line per ticked box, then OPEREND. Both CheckStateChanged and Enter rebuild that block,
' so the shared box shows whichever group last changed or took focus. The cmdCode buttons pass
' snippets through the clipboard into txtWindow and then store the whole window text in a section
' slot. The cmdSelect buttons tick every box of one category, which triggers the rebuild handlers.
Option Strict Off
Option Explicit On

Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Rebuilds the whole spot-drilling block in txtDrillCode from boxes 1 to 6, replacing whatever
	''' the box held. The lines always follow box-number order, not click order. A box in the
	''' Indeterminate state counts as ticked, because the test is only against Unchecked. Example:
	''' with boxes 2 and 3 ticked the text is the dash line, OPERID, OPERSUB, "work coord",
	''' "coolant", then OPEREND, each line ending in CR-LF.
	''' </summary>
	Private Sub chkSpotDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrill.CheckStateChanged
		Dim index As Short = chkSpotDrill.GetIndex(eventSender)
		
		' Only this first line assigns instead of appending. That is what keeps repeated events
		' from stacking copies of the block.
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=SPOT_DRILLING" & vbCrLf
		' Box numbers mean different options in different groups. Here box 4 is "dwell" and 5 and
		' 6 are the tool-change positions, whereas in the tapping and pecking groups box 4 is the
		' x tool change.
		If chkSpotDrill.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkSpotDrill.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkSpotDrill.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkSpotDrill.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=dwell" & vbCrLf
		If chkSpotDrill.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkSpotDrill.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' Has the same body as the CheckStateChanged handler, but runs when any box of the group gets
	''' focus. Tabbing into the group therefore shows its block even when nothing changed, replacing
	''' another group's block in the shared txtDrillCode. The two handlers must be edited together
	''' so they keep producing the same text.
	''' </summary>
	Private Sub chkSpotDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrill.Enter
		Dim index As Short = chkSpotDrill.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=SPOT_DRILLING" & vbCrLf
		If chkSpotDrill.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkSpotDrill.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkSpotDrill.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkSpotDrill.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=dwell" & vbCrLf
		If chkSpotDrill.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkSpotDrill.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' Pressing Enter moves focus to the next box of the group, and box 6 wraps to box 1. The focus
	''' change raises the Enter handler, so the block is rewritten as the user steps through the
	''' group.
	''' </summary>
	Private Sub chkSpotDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSpotDrill.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = chkSpotDrill.GetIndex(eventSender)
		
		' Keys.Return has the value 13, the same code as the carriage-return character that Enter
		' produces in KeyPress, so comparing the character code against the enum works.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If index = 1 Then chkSpotDrill.Item(2).Focus()
			If index = 2 Then chkSpotDrill.Item(3).Focus()
			If index = 3 Then chkSpotDrill.Item(4).Focus()
			If index = 4 Then chkSpotDrill.Item(5).Focus()
			If index = 5 Then chkSpotDrill.Item(6).Focus()
			If index = 6 Then chkSpotDrill.Item(1).Focus()
		End If
		' Writes the character back unchanged. Only a code of 0 is marked handled, so every other
		' key, Enter included, still reaches the check box after the focus move.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Builds the tapping block the same way as spot drilling. The order here is abs inc, work
	''' coord, coolant, x and y tool change, then "rigid tap" for box 6. There is no dwell line.
	''' </summary>
	Private Sub chkTap_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTap.CheckStateChanged
		Dim index As Short = chkTap.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=TAPPING" & vbCrLf
		If chkTap.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkTap.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkTap.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkTap.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkTap.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkTap.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Mirror of the tapping CheckStateChanged handler, run on focus entry. The text it builds must
	''' stay identical to that handler's.
	''' </summary>
	Private Sub chkTap_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTap.Enter
		Dim index As Short = chkTap.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=TAPPING" & vbCrLf
		If chkTap.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkTap.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkTap.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkTap.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkTap.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkTap.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' Same Enter-key cycle over the six tapping boxes, with box 6 wrapping to box 1.
	''' </summary>
	Private Sub chkTap_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkTap.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = chkTap.GetIndex(eventSender)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If index = 1 Then chkTap.Item(2).Focus()
			If index = 2 Then chkTap.Item(3).Focus()
			If index = 3 Then chkTap.Item(4).Focus()
			If index = 4 Then chkTap.Item(5).Focus()
			If index = 5 Then chkTap.Item(6).Focus()
			If index = 6 Then chkTap.Item(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The 3D groups write to txtMill3DCode instead of txtDrillCode. They emit no OPERSUB line and
	''' have only five boxes, so box 5 is the last option. chkUV shares the same text box, and
	''' whichever group fired last owns it.
	''' </summary>
	Private Sub chkTopo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopo.CheckStateChanged
		Dim index As Short = chkTopo.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_TOPO_CUT" & vbCrLf
		If chkTopo.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkTopo.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkTopo.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkTopo.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkTopo.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Focus-entry twin of the topo CheckStateChanged handler. Keep the two bodies in step.
	''' </summary>
	Private Sub chkTopo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopo.Enter
		Dim index As Short = chkTopo.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_TOPO_CUT" & vbCrLf
		If chkTopo.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkTopo.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkTopo.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkTopo.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkTopo.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' This group reacts to KeyDown rather than KeyPress, comparing the key code with Return. With
	''' five boxes, box 5 wraps to box 1, and an index outside 1 to 5 moves nothing.
	''' </summary>
	Private Sub chkTopo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkTopo.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 keeps only the modifier bits, because the Keys enum stores
		' Shift, Control and Alt above the low 16 bits.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short = chkTopo.GetIndex(eventSender)
		
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If index = 1 Then chkTopo.Item(2).Focus()
			If index = 2 Then chkTopo.Item(3).Focus()
			If index = 3 Then chkTopo.Item(4).Focus()
			If index = 4 Then chkTopo.Item(5).Focus()
			If index = 5 Then chkTopo.Item(1).Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same five-option layout as the topo group, differing only in the MILL_UV_CUT operation id,
	''' and written to the same txtMill3DCode.
	''' </summary>
	Private Sub chkUV_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUV.CheckStateChanged
		Dim index As Short = chkUV.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_UV_CUT" & vbCrLf
		If chkUV.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkUV.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkUV.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkUV.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkUV.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Focus-entry twin of the UV CheckStateChanged handler. It must build the same text.
	''' </summary>
	Private Sub chkUV_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUV.Enter
		Dim index As Short = chkUV.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_UV_CUT" & vbCrLf
		If chkUV.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkUV.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkUV.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkUV.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkUV.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' KeyDown focus cycle over the five UV boxes, matching the topo group.
	''' </summary>
	Private Sub chkUV_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkUV.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim index As Short = chkUV.GetIndex(eventSender)
		
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If index = 1 Then chkUV.Item(2).Focus()
			If index = 2 Then chkUV.Item(3).Focus()
			If index = 3 Then chkUV.Item(4).Focus()
			If index = 4 Then chkUV.Item(5).Focus()
			If index = 5 Then chkUV.Item(1).Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Variable pecking uses six boxes, and box 6 adds the "minimum increment" line. Like the other
	''' drilling groups, it overwrites the whole of txtDrillCode.
	''' </summary>
	Private Sub chkVarPeck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeck.CheckStateChanged
		Dim index As Short = chkVarPeck.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=VARIABLE_PECKING" & vbCrLf
		If chkVarPeck.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkVarPeck.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkVarPeck.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkVarPeck.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkVarPeck.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkVarPeck.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=minimum increment" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Focus-entry twin of the variable-pecking CheckStateChanged handler.
	''' </summary>
	Private Sub chkVarPeck_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeck.Enter
		Dim index As Short = chkVarPeck.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=VARIABLE_PECKING" & vbCrLf
		If chkVarPeck.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkVarPeck.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkVarPeck.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkVarPeck.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkVarPeck.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkVarPeck.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=minimum increment" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' KeyPress focus cycle over the six pecking boxes, the same as the spot-drilling and tapping
	''' groups.
	''' </summary>
	Private Sub chkVarPeck_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkVarPeck.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = chkVarPeck.GetIndex(eventSender)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If index = 1 Then chkVarPeck.Item(2).Focus()
			If index = 2 Then chkVarPeck.Item(3).Focus()
			If index = 3 Then chkVarPeck.Item(4).Focus()
			If index = 4 Then chkVarPeck.Item(5).Focus()
			If index = 5 Then chkVarPeck.Item(6).Focus()
			If index = 6 Then chkVarPeck.Item(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The button index picks a snippet from CModal when optModal item 1 is checked, and from
	''' NonModal otherwise. The snippet goes onto the system clipboard and is read back into
	''' txtWindow.SelectedText, which inserts it at the caret or replaces the current selection.
	''' This overwrites the user's clipboard contents. After every insertion the full window text,
	''' not just the snippet, is saved to a section slot.
	''' </summary>
	Private Sub cmdCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCode.Click
		Dim index As Short = cmdCode.GetIndex(eventSender)
		
		Dim lg_section As Object
		Dim li_line As Integer
		
		' Buttons 74 and 75 take an argument from txtCode. The inserted text is the table entry,
		' then the txtCode text, then a closing ">". For example, an entry S with txtCode "12"
		' inserts S12>.
		If index = 74 Or index = 75 Then
			If optModal.Item(1).Checked Then
				' Clearing before SetText and then reading with GetText turns the clipboard into
				' the transfer buffer. The inserted text is what was just set.
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(CModal(index) + txtCode.Text + ">")
			Else
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(NonModal(index) + txtCode.Text + ">")
			End If
			txtWindow.SelectedText = My.Computer.Clipboard.GetText()
			' A saved section is used only when option 2 is checked and the list selection is past
			' index 5. Otherwise the text goes to the current section slot.
			If optSection.Item(2).Checked And lstSectionList.SelectedIndex > 5 Then
				' Matches the selected list index and stores the text under that index minus 6,
				' the six fixed rows before the saved sections. For example, list index 9 goes to
				' SavedSections(3). A selection above 200 stores nothing.
				For li_line = 6 To 200
					lg_section = li_line - 6
					' The loop always runs all 195 iterations. At most one of them matches,
					' because SelectedIndex is a single value.
					If lstSectionList.SelectedIndex = li_line Then SavedSections(lg_section) = txtWindow.Text
				Next li_line
			Else
				' This branch covers option 2 being unchecked as well as a selection among the
				' first six rows. In both cases the text goes to SectionNumber at the current
				' SectionCount.
				SectionNumber(SectionCount) = txtWindow.Text
			End If
		Else
			' Button 113 inserts a sequence-number tag chosen by optSeq items 5 and 6. If both
			' were checked, item 6's text would win because it is set second.
			If index = 113 Then
				If optSeq.Item(5).Checked Then
					My.Computer.Clipboard.Clear()
					' These literals are inserted exactly as written. Unlike every other button,
					' they do not pass through the CModal or NonModal tables.
					My.Computer.Clipboard.SetText("N<%:TOOL>")
				End If
				If optSeq.Item(6).Checked Then
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText("N<%:CALC_CHANGE_TOOL>")
				End If
				txtWindow.SelectedText = My.Computer.Clipboard.GetText()
				' Uses the same storing rule as buttons 74 and 75: a saved-section slot when
				' option 2 is checked and the list index is past 5, otherwise the current section.
				If optSection.Item(2).Checked And lstSectionList.SelectedIndex > 5 Then
					For li_line = 6 To 200
						lg_section = li_line - 6
						If lstSectionList.SelectedIndex = li_line Then SavedSections(lg_section) = txtWindow.Text
					Next li_line
				Else
					SectionNumber(SectionCount) = txtWindow.Text
				End If
			Else
				' Every other index inserts the bare table entry with nothing appended, so CModal
				' and NonModal must hold an entry for each button index used.
				If optModal.Item(1).Checked Then
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(CModal(index))
				Else
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(NonModal(index))
				End If
				txtWindow.SelectedText = My.Computer.Clipboard.GetText()
				' Same storing rule again. The window text after insertion is copied to the
				' selected saved section or to the current section.
				If optSection.Item(2).Checked And lstSectionList.SelectedIndex > 5 Then
					For li_line = 6 To 200
						lg_section = li_line - 6
						If lstSectionList.SelectedIndex = li_line Then SavedSections(lg_section) = txtWindow.Text
					Next li_line
				Else
					SectionNumber(SectionCount) = txtWindow.Text
				End If
			End If
		End If
	End Sub
	
	
	''' <summary>
	''' Empties the editor and the current section slot together so the two stay consistent.
	''' SavedSections is left untouched, even when a saved section is selected in the list.
	''' </summary>
	Private Sub cmdCodeClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCodeClear.Click
		txtWindow.Text = ""
		SectionNumber(SectionCount) = ""
	End Sub
	
	''' <summary>
	''' The button index picks one category to tick in full: 1 milling, 2 3D milling, 3 drilling, 4
	''' finishing; other indexes do nothing. Apart from the gun-drilling coolant box, it never
	''' unticks anything. Setting a box to a new state raises its CheckStateChanged, so the handlers
	''' above rebuild their code text while these loops run.
	''' </summary>
	Private Sub cmdSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelect.Click
		Dim index As Short = cmdSelect.GetIndex(eventSender)
		Dim li_line As Integer
		
		'Milling
		If index = 1 Then
			' The loop bounds follow each group's box count: five for pocket, lace and misc, and
			' seven for profile.
			For li_line = 1 To 5
				chkPocket.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkLace.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkMisc.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
			For li_line = 1 To 7
				chkProfile.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
			' The probe work-coordinate box is ticked only when probing is already on. Select-all
			' never enables probing itself.
			If chkProbe.Checked Then chkProbeWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
		End If
		
		'Milling3D
		If index = 2 Then
			' Covers six 3D groups of five boxes each. Every box that actually changes fires its
			' handler, so txtMill3DCode ends up holding the block of the last topo or UV box that
			' changed.
			For li_line = 1 To 5
				chkSlice.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkUV.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkRough.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkTopo.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkCurve.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkFree.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
		End If
		
		'Drilling
		If index = 3 Then
			' The pecking, spot-drilling and tapping handlers each rewrite txtDrillCode in full.
			' The drill text left afterwards therefore comes from whichever of them fired last;
			' within each pass of the six-box loop below, tapping follows spot drilling.
			For li_line = 1 To 5
				chkDrill.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkPeckDrill.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkSpeedPeck.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
			For li_line = 1 To 6
				chkVarPeck.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
			For li_line = 1 To 6
				chkSpotDrill.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkTap.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkRevTap.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
			' Gun-drilling boxes are set only when the long-code style is ticked. Coolant follows
			' GunDrillingCoolant: a value of 0 ticks the box and any other value clears it.
			If chkGunLongCode.CheckState = System.Windows.Forms.CheckState.Checked Then
				chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
				chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
				If GunDrillingCoolant = 0 Then
					chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Checked
				Else
					chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				End If
				chkGunXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
				chkGunYToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
			End If
			' Applies the same settings for the canned-cycle style. If both styles are ticked, the
			' boxes are written twice and end in the same states.
			If chkGunCannedCycle.CheckState = System.Windows.Forms.CheckState.Checked Then
				chkGunAbsInc.CheckState = System.Windows.Forms.CheckState.Checked
				chkGunWorkCoord.CheckState = System.Windows.Forms.CheckState.Checked
				If GunDrillingCoolant = 0 Then
					chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Checked
				Else
					chkGunCoolant.CheckState = System.Windows.Forms.CheckState.Unchecked
				End If
				chkGunXToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
				chkGunYToolChangePos.CheckState = System.Windows.Forms.CheckState.Checked
			End If
		End If
		
		'Finishing
		If index = 4 Then
			' Finishing groups have different sizes: bore and ream have five boxes, back bore and
			' the two dwell groups have six, and fine bore has seven.
			For li_line = 1 To 5
				chkBore.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkReam.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
			For li_line = 1 To 6
				chkBackBore.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkBoreDwell.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
				chkReamDwell.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
			For li_line = 1 To 7
				chkFineBore.Item(li_line).CheckState = System.Windows.Forms.CheckState.Checked
			Next li_line
		End If
	End Sub
End Class
