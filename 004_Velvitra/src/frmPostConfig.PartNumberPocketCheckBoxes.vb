' Builds text blocks of ":"-prefixed lines in read-only-looking code boxes from the state of
' groups of checkboxes, and moves keyboard focus through those groups. Each change or focus event
' on a checkbox rebuilds its whole block from scratch rather than patching it, so the output
' always mirrors every box in the group at that moment. The part-number handlers build the setup
' attribute block in the form member Setup and then copy it to txtSetupCode. The drilling, pencil,
' pocket and profile handlers write straight into their text boxes. Pocket and profile both write
' txtMillCode, so whichever group fired last owns that box.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Ticking enables cmdCode(116) and resets txtPartNumber to "1"; unticking disables the button
	''' and clears the number. It then regenerates the entire setup attribute block from every setup
	''' checkbox, not only this one, so a change here can also pick up edits made in other default
	''' text boxes since the last rebuild.
	''' </summary>
	Private Sub chkPartNumber_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.CheckStateChanged
		' With Option Strict Off the CheckState enum is tested as a number: Unchecked (0) is
		' False, and both Checked (1) and Indeterminate (2) count as True.
		If chkPartNumber.CheckState Then
			cmdCode(116).Enabled = True
			' Unlike the Enter handler, this always overwrites the box, so a part number typed
			' before re-ticking is replaced by "1".
			txtPartNumber.Text = "1"
		Else
			cmdCode(116).Enabled = False
			txtPartNumber.Text = ""
		End If
		
		
		' Assigning rather than appending discards the previous block. The layout is a separator,
		' four header lines, one ATTRLIST/ATTRLISTDEF pair per ticked box, then three trailer
		' lines.
		Setup = "*-----------------------------------" & vbCrLf
		
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		' The order of these If blocks fixes the order of entries in the output. Each default is
		' copied from its text box verbatim, so an empty box yields a bare ":ATTRLISTDEF=" line.
		' Example: with only material ("AL") and part number ticked, the body is
		' ":ATTRLIST=material", ":ATTRLISTDEF=AL", ":ATTRLIST=part number", ":ATTRLISTDEF=1".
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
		' When the box has just been ticked, txtPartNumber was set above, so this entry always
		' carries the default "1".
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
		' chkMinMax members 1 to 6 map in turn to x min, x max, y min, y max, z min and z max; no
		' other index is read.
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		
		' The trailer is appended even when no box is ticked, giving a block with only the
		' separator, header and trailer lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		' The text box changes only here, after the whole string is built, so it never shows a
		' half-built block.
		txtSetupCode.Text = Setup
		
	End Sub
	
	''' <summary>
	''' Runs when the checkbox gains focus, so tabbing onto it refreshes the block without changing
	''' its state. Its block-building body matches the state-change handler; a format change must be
	''' made in both, or the two events will produce different text.
	''' </summary>
	Private Sub chkPartNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.Enter
		
		' This repeats the state-change handler, but keeps any typed part number. It only fills in
		' "1" when the box is ticked and txtPartNumber is empty, before the block is rebuilt.
		If chkPartNumber.CheckState Then
			cmdCode(116).Enabled = True
			If txtPartNumber.Text = "" Then txtPartNumber.Text = "1"
		Else
			' txtPartNumber keeps its text when the box is unticked here, but the part-number
			' entry is still left out below because the check at that point is False.
			cmdCode(116).Enabled = False
		End If
		
		
		' From here to the assignment to txtSetupCode the steps match the state-change handler
		' line for line.
		Setup = "*-----------------------------------" & vbCrLf
		
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		txtSetupCode.Text = Setup
		
	End Sub
	
	Private Sub chkPartNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartNumber.KeyDown
		' KeyCode holds the key without modifier bits, so Shift+Up or Ctrl+Down also triggers the
		' jump below.
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Focus jumps to txtPartNumber only for the Up or Down arrow key. Every other key is left to the
		' checkbox's normal handling.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtPartNumber.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Return moves focus on to chkPartName. Keys.Return is 13, the same code as the
	''' carriage-return character, which is why a KeyPress character can be compared with it.
	''' </summary>
	Private Sub chkPartNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartNumber.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkPartName.Focus()
		End If
		' The character is written back unchanged, so every key other than Return reaches the
		' checkbox as typed.
		eventArgs.KeyChar = Chr(KeyAscii)
		' A zero code marks the keystroke as handled, so the checkbox does not process it.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Any member of the chkPeckDrill group triggers a full rebuild of the pecking-drill block in
	''' txtDrillCode. Each append reads and rewrites the Text property, so the box passes through
	''' partial states while the handler runs.
	''' </summary>
	Private Sub chkPeckDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrill.CheckStateChanged
		Dim Index As Short = chkPeckDrill.GetIndex(eventSender)
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=PECKING" & vbCrLf
		' Members 1 to 5 add, in order, abs inc, plane selection, coolant, x tool change and y
		' tool change. Example: only 3 ticked gives the separator, OPERID, OPERSUB,
		' ":OPERLIST=coolant" and ":OPEREND".
		If chkPeckDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPeckDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkPeckDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPeckDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPeckDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Refreshes the same block on focus; its body matches the state-change handler above and must
	''' be kept in step with it.
	''' </summary>
	Private Sub chkPeckDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrill.Enter
		Dim Index As Short = chkPeckDrill.GetIndex(eventSender)
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=PECKING" & vbCrLf
		If chkPeckDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPeckDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkPeckDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPeckDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPeckDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Return moves focus around the five-box group in a ring: 1 to 2, through to 5, and 5 back to
	''' 1. An index outside 1 to 5 matches no test, so focus stays put.
	''' </summary>
	Private Sub chkPeckDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPeckDrill.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkPeckDrill.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkPeckDrill(2).Focus()
			If Index = 2 Then chkPeckDrill(3).Focus()
			If Index = 3 Then chkPeckDrill(4).Focus()
			If Index = 4 Then chkPeckDrill(5).Focus()
			If Index = 5 Then chkPeckDrill(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the pencil-cut block in txtMill3DCode. Unlike the drilling block it has no OPERSUB
	''' line, but the same five options are listed in the same order.
	''' </summary>
	Private Sub chkPencil_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencil.CheckStateChanged
		Dim Index As Short = chkPencil.GetIndex(eventSender)
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_PENCIL_CUT" & vbCrLf
		If chkPencil(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPencil(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkPencil(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPencil(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPencil(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Focus-time refresh; identical in output to the state-change handler for this group.
	''' </summary>
	Private Sub chkPencil_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencil.Enter
		Dim Index As Short = chkPencil.GetIndex(eventSender)
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_PENCIL_CUT" & vbCrLf
		If chkPencil(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPencil(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkPencil(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPencil(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPencil(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Here Return is caught in KeyDown rather than KeyPress, cycling focus 1 to 5 and back to 1.
	''' Nothing marks the key handled, so the checkbox still receives it.
	''' </summary>
	Private Sub chkPencil_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPencil.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkPencil.GetIndex(eventSender)
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkPencil(2).Focus()
			If Index = 2 Then chkPencil(3).Focus()
			If Index = 3 Then chkPencil(4).Focus()
			If Index = 4 Then chkPencil(5).Focus()
			If Index = 5 Then chkPencil(1).Focus()
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the pocket block into txtMillCode. The profile group writes the same box, so
	''' changing a pocket box replaces any profile block shown there, and the reverse.
	''' </summary>
	Private Sub chkPocket_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPocket.CheckStateChanged
		Dim Index As Short = chkPocket.GetIndex(eventSender)
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_POCKET" & vbCrLf
		If chkPocket(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPocket(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkPocket(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPocket(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPocket(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Focus-time refresh of the pocket block; entering any pocket box also replaces a profile
	''' block in txtMillCode.
	''' </summary>
	Private Sub chkPocket_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPocket.Enter
		Dim Index As Short = chkPocket.GetIndex(eventSender)
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_POCKET" & vbCrLf
		If chkPocket(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPocket(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkPocket(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPocket(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPocket(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Return cycles focus through the five pocket boxes, wrapping from 5 to 1.
	''' </summary>
	Private Sub chkPocket_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPocket.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkPocket.GetIndex(eventSender)
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkPocket(2).Focus()
			If Index = 2 Then chkPocket(3).Focus()
			If Index = 3 Then chkPocket(4).Focus()
			If Index = 4 Then chkPocket(5).Focus()
			If Index = 5 Then chkPocket(1).Focus()
		End If
	End Sub
	
	''' <summary>
	''' The profile group has seven members: 1 adds machine compensation and 2 display tool offset,
	''' and 3 to 7 add the five options the other groups use, in the same order. Example: 2 and 5
	''' ticked give ":OPERLIST=display tool offset" then ":OPERLIST=coolant" between OPERID and
	''' OPEREND.
	''' </summary>
	Private Sub chkProfile_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.CheckStateChanged
		Dim Index As Short = chkProfile.GetIndex(eventSender)
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROFILE" & vbCrLf
		If chkProfile(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		If chkProfile(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=display tool offset" & vbCrLf
		If chkProfile(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkProfile(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkProfile(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkProfile(6).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkProfile(7).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Focus-time refresh of the profile block, matching the state-change handler; it also
	''' overwrites any pocket block in txtMillCode.
	''' </summary>
	Private Sub chkProfile_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.Enter
		Dim Index As Short = chkProfile.GetIndex(eventSender)
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROFILE" & vbCrLf
		If chkProfile(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		If chkProfile(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=display tool offset" & vbCrLf
		If chkProfile(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkProfile(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		If chkProfile(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkProfile(6).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkProfile(7).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Return cycles focus through all seven profile boxes, wrapping from 7 back to 1.
	''' </summary>
	Private Sub chkProfile_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProfile.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkProfile.GetIndex(eventSender)
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkProfile(2).Focus()
			If Index = 2 Then chkProfile(3).Focus()
			If Index = 3 Then chkProfile(4).Focus()
			If Index = 4 Then chkProfile(5).Focus()
			If Index = 5 Then chkProfile(6).Focus()
			If Index = 6 Then chkProfile(7).Focus()
			If Index = 7 Then chkProfile(1).Focus()
		End If
	End Sub
End Class
