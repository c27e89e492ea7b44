' Builds preview text for a post-processor configuration form from groups of indexed checkboxes,
' and moves keyboard focus among those checkboxes. Each group has a CheckStateChanged handler and
' an Enter handler with the same body, so the preview is rebuilt both when a box changes and when
' the group gets focus. The macro-rotate, multi-axis and number-format groups each overwrite
' txtHeaderCode in full, so that box shows only the group touched last. The min/max group rebuilds
' the shared Setup string and copies it into txtSetupCode, the misc group rebuilds txtMillCode,
' and the machine-misc group replaces txtMiscCode with one line. KeyPress and KeyDown handlers
' move focus in a fixed order when Return or an arrow key is pressed.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Rebuilds txtHeaderCode from nothing with one MACRO_ROTATE line for each of items 1 to 3. All
	''' three are read on every call, whichever box raised the event, so the output always has
	''' exactly three lines.
	''' </summary>
	Private Sub chkMacroRotate_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMacroRotate.CheckStateChanged
		Dim Index As Short = chkMacroRotate.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		' Under Option Strict Off, CheckState is tested as a number: Unchecked (0) is false, while
		' Checked (1) and Indeterminate (2) are both true. For example, X checked, Y unchecked and
		' Z checked give the lines X=TRUE, Y=FALSE, Z=TRUE.
		If chkMacroRotate.Item(1).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=FALSE" & vbCrLf
		End If
		If chkMacroRotate.Item(2).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=FALSE" & vbCrLf
		End If
		If chkMacroRotate.Item(3).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=FALSE" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Same body as the CheckStateChanged handler, so focusing any rotate box shows its group's
	''' current header lines again, replacing whatever another group wrote to txtHeaderCode.
	''' </summary>
	Private Sub chkMacroRotate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMacroRotate.Enter
		Dim Index As Short = chkMacroRotate.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		If chkMacroRotate.Item(1).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_X=FALSE" & vbCrLf
		End If
		If chkMacroRotate.Item(2).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Y=FALSE" & vbCrLf
		End If
		If chkMacroRotate.Item(3).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":MACRO_ROTATE_Z=FALSE" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Return moves focus round the three rotate boxes in a cycle: 1 to 2, 2 to 3, 3 back to 1.
	''' </summary>
	Private Sub chkMacroRotate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMacroRotate.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkMacroRotate.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkMacroRotate.Item(2).Focus()
			If Index = 2 Then chkMacroRotate.Item(3).Focus()
			If Index = 3 Then chkMacroRotate.Item(1).Focus()
		End If
		' KeyAscii is never changed above, so the character is written back as it was. Handled is
		' set only for a zero code, so Return (13) still reaches the checkbox.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	''' <summary>
	''' Rebuilds the whole setup attribute block into Setup and then into txtSetupCode. The block
	''' has a fixed header, one ATTRLIST/ATTRLISTDEF pair for each checked field taking its default
	''' from the matching text box, and three closing lines. The same pass also enables or disables
	''' one cmdCode button for each min/max box.
	''' </summary>
	Private Sub chkMinMax_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMinMax.CheckStateChanged
		Dim Index As Short = chkMinMax.GetIndex(eventSender)
		' Assigning rather than appending clears any earlier content of Setup, so repeated events
		' never stack copies of the block.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Pairs are emitted in the order of these If blocks, so that order decides the order of
		' the generated text. For example, with only program number checked (default 100) and x
		' min checked (default 0), the body is ATTRLIST=program number, ATTRLISTDEF=100,
		' ATTRLIST=x min, ATTRLISTDEF=0.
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
		' Each of min/max items 1 to 6 is tied to its own cmdCode button (79, 35, 81, 107, 108,
		' 109 in order). An unchecked box disables that button and adds no pair. A button's
		' enabled state therefore follows its checkbox every time this runs.
		If chkMinMax.Item(1).CheckState Then
			cmdCode.Item(79).Enabled = True
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		Else
			cmdCode.Item(79).Enabled = False
		End If
		If chkMinMax.Item(2).CheckState Then
			cmdCode.Item(35).Enabled = True
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		Else
			cmdCode.Item(35).Enabled = False
		End If
		
		If chkMinMax.Item(3).CheckState Then
			cmdCode.Item(81).Enabled = True
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		Else
			cmdCode.Item(81).Enabled = False
		End If
		If chkMinMax.Item(4).CheckState Then
			cmdCode.Item(107).Enabled = True
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		Else
			cmdCode.Item(107).Enabled = False
		End If
		If chkMinMax.Item(5).CheckState Then
			cmdCode.Item(108).Enabled = True
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		Else
			cmdCode.Item(108).Enabled = False
		End If
		If chkMinMax.Item(6).CheckState Then
			cmdCode.Item(109).Enabled = True
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		Else
			cmdCode.Item(109).Enabled = False
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The closing lines are written even when no field is checked. In that case the block is
		' just the separator, four header lines and these three lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Same body as chkMinMax_CheckStateChanged, so focusing a min/max box also rebuilds Setup,
	''' txtSetupCode and the six cmdCode enabled states.
	''' </summary>
	Private Sub chkMinMax_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMinMax.Enter
		Dim Index As Short = chkMinMax.GetIndex(eventSender)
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
		If chkMinMax.Item(1).CheckState Then
			cmdCode.Item(79).Enabled = True
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		Else
			cmdCode.Item(79).Enabled = False
		End If
		If chkMinMax.Item(2).CheckState Then
			cmdCode.Item(35).Enabled = True
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		Else
			cmdCode.Item(35).Enabled = False
		End If
		
		If chkMinMax.Item(3).CheckState Then
			cmdCode.Item(81).Enabled = True
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		Else
			cmdCode.Item(81).Enabled = False
		End If
		If chkMinMax.Item(4).CheckState Then
			cmdCode.Item(107).Enabled = True
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		Else
			cmdCode.Item(107).Enabled = False
		End If
		If chkMinMax.Item(5).CheckState Then
			cmdCode.Item(108).Enabled = True
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		Else
			cmdCode.Item(108).Enabled = False
		End If
		If chkMinMax.Item(6).CheckState Then
			cmdCode.Item(109).Enabled = True
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		Else
			cmdCode.Item(109).Enabled = False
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
	''' <summary>
	''' Up or Down on min/max box N sends focus to the text box holding that box's default: 1 goes
	''' to txtXMin and so on, up to 6 going to txtZMax.
	''' </summary>
	Private Sub chkMinMax_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkMinMax.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 moves the modifier bits down into a small mask: Shift
		' (&H10000) gives 1, Control (&H20000) gives 2, Alt (&H40000) gives 4. Shift and Control
		' together give 3.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkMinMax.GetIndex(eventSender)
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			If Index = 1 Then txtXMin.Focus()
			If Index = 2 Then txtXMax.Focus()
			If Index = 3 Then txtYMin.Focus()
			If Index = 4 Then txtYMax.Focus()
			If Index = 5 Then txtZMin.Focus()
			If Index = 6 Then txtZMax.Focus()
		End If
	End Sub
	''' <summary>
	''' Return steps through min/max boxes 1 to 6 and then leaves the group for chkRevision, so
	''' unlike the other groups this chain does not wrap.
	''' </summary>
	Private Sub chkMinMax_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMinMax.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkMinMax.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkMinMax.Item(2).Focus()
			If Index = 2 Then chkMinMax.Item(3).Focus()
			If Index = 3 Then chkMinMax.Item(4).Focus()
			If Index = 4 Then chkMinMax.Item(5).Focus()
			If Index = 5 Then chkMinMax.Item(6).Focus()
			If Index = 6 Then chkRevision.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	''' <summary>
	''' Rebuilds the MILL_MISC operation block in txtMillCode: a separator, the OPERID line, one
	''' OPERLIST line for each checked item from 1 to 5, then OPEREND.
	''' </summary>
	Private Sub chkMisc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMisc.CheckStateChanged
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MISC" & vbCrLf
		
		' For example, with items 1 and 3 checked the list is abs inc, then coolant. With none
		' checked, only the separator, OPERID and OPEREND lines remain.
		If chkMisc.Item(1).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkMisc.Item(2).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkMisc.Item(3).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkMisc.Item(4).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkMisc.Item(5).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Same body as chkMisc_CheckStateChanged, so focusing any misc box shows the current block
	''' again.
	''' </summary>
	Private Sub chkMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMisc.Enter
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MISC" & vbCrLf
		
		If chkMisc.Item(1).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkMisc.Item(2).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkMisc.Item(3).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkMisc.Item(4).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkMisc.Item(5).CheckState Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Return cycles focus through misc boxes 1 to 5 and back to 1.
	''' </summary>
	Private Sub chkMisc_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkMisc.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		' This group reacts in KeyDown and compares KeyCode, unlike the others, which compare the
		' typed character in KeyPress. Both see Return as 13.
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkMisc.Item(2).Focus()
			If Index = 2 Then chkMisc.Item(3).Focus()
			If Index = 3 Then chkMisc.Item(4).Focus()
			If Index = 4 Then chkMisc.Item(5).Focus()
			If Index = 5 Then chkMisc.Item(1).Focus()
		End If
	End Sub
	''' <summary>
	''' Only the box that raised the event is reported. txtMiscCode is replaced with that single
	''' line, so it never shows more than one of the three settings at once.
	''' </summary>
	Private Sub chkMMisc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMMisc.CheckStateChanged
		Dim Index As Short = chkMMisc.GetIndex(eventSender)
		If Index = 1 Then
			If chkMMisc.Item(1).CheckState Then
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=YES" & vbCrLf
			Else
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=NO" & vbCrLf
			End If
		End If
		If Index = 2 Then
			If chkMMisc.Item(2).CheckState Then
				' Item 2 writes 1 or 0, while items 1 and 3 write YES or NO.
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=1" & vbCrLf
			Else
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=0" & vbCrLf
			End If
		End If
		If Index = 3 Then
			If chkMMisc.Item(3).CheckState Then
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=YES" & vbCrLf
			Else
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=NO" & vbCrLf
			End If
		End If
	End Sub
	''' <summary>
	''' Same body as chkMMisc_CheckStateChanged, so focusing a box shows its own setting line.
	''' </summary>
	Private Sub chkMMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMMisc.Enter
		Dim Index As Short = chkMMisc.GetIndex(eventSender)
		If Index = 1 Then
			If chkMMisc.Item(1).CheckState Then
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=YES" & vbCrLf
			Else
				txtMiscCode.Text = ":C: WORK_COORD_CONFIG=NO" & vbCrLf
			End If
		End If
		If Index = 2 Then
			If chkMMisc.Item(2).CheckState Then
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=1" & vbCrLf
			Else
				txtMiscCode.Text = ":C: HOLD_Z_DOWN_FLAG=0" & vbCrLf
			End If
		End If
		If Index = 3 Then
			If chkMMisc.Item(3).CheckState Then
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=YES" & vbCrLf
			Else
				txtMiscCode.Text = ":C: END_OF_TAPE_PRELOAD=NO" & vbCrLf
			End If
		End If
	End Sub
	''' <summary>
	''' Return cycles focus through boxes 1 to 3 and back to 1. The key is passed on, since Handled
	''' is set only for a zero code.
	''' </summary>
	Private Sub chkMMisc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMMisc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkMMisc.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkMMisc.Item(2).Focus()
			If Index = 2 Then chkMMisc.Item(3).Focus()
			If Index = 3 Then chkMMisc.Item(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	''' <summary>
	''' Writes the three multi-axis header flags and then locks or unlocks the axis option controls
	''' according to chkMulti.
	''' </summary>
	Private Sub chkMulti_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMulti.CheckStateChanged
		' All three flags are written as FALSE whatever the checkbox state, and they replace
		' anything another group put in txtHeaderCode.
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		' This is an explicit comparison with Checked, so Indeterminate falls into the Else branch
		' and unlocks the controls.
		If chkMulti.CheckState = System.Windows.Forms.CheckState.Checked Then
			cboMulti.Enabled = False
			opt5Axis.Item(1).Enabled = False
			' When checked, each option group is forced to its item 1 and disabled, so the user
			' cannot change it until chkMulti is cleared. The rotation and tilt labels and boxes,
			' the type frames and the optMulti items are hidden.
			opt5Axis.Item(1).Checked = True
			opt5Axis.Item(2).Enabled = False
			optXAxis.Item(1).Enabled = False
			optXAxis.Item(1).Checked = True
			optXAxis.Item(2).Enabled = False
			optXAxis.Item(3).Enabled = False
			optYAxis.Item(1).Enabled = False
			optYAxis.Item(1).Checked = True
			optYAxis.Item(2).Enabled = False
			optYAxis.Item(3).Enabled = False
			lblRotation.Visible = False
			lblRotateTrailing.Visible = False
			txtRotate.Item(1).Visible = False
			txtRotate.Item(2).Visible = False
			lblTilt.Visible = False
			lblTiltTrailing.Visible = False
			txtTilt.Item(1).Visible = False
			txtTilt.Item(2).Visible = False
			fraMultiType.Item(1).Visible = False
			fraMultiType.Item(2).Visible = False
			optMulti.Item(1).Visible = False
			optMulti.Item(2).Visible = False
			optMulti.Item(3).Visible = False
			optMulti.Item(4).Visible = False
			optMulti.Item(5).Visible = False
		Else
			' The unchecked branch re-enables the controls and shows the frames and optMulti items
			' again. It does not touch the rotation and tilt labels or boxes, so their visibility
			' stays as it was.
			cboMulti.Enabled = True
			opt5Axis.Item(1).Enabled = True
			opt5Axis.Item(2).Enabled = True
			optXAxis.Item(1).Enabled = True
			optXAxis.Item(2).Enabled = True
			optXAxis.Item(3).Enabled = True
			optYAxis.Item(1).Enabled = True
			optYAxis.Item(2).Enabled = True
			optYAxis.Item(3).Enabled = True
			fraMultiType.Item(1).Visible = True
			fraMultiType.Item(2).Visible = True
			optMulti.Item(1).Visible = True
			optMulti.Item(2).Visible = True
			optMulti.Item(3).Visible = True
			optMulti.Item(4).Visible = True
			optMulti.Item(5).Visible = True
		End If
	End Sub
	''' <summary>
	''' Writes the same three FALSE flags as the CheckStateChanged handler, but the control changes
	''' differ in a few ways.
	''' </summary>
	Private Sub chkMulti_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMulti.Enter
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
		' Here CheckState is tested as a number, so Indeterminate counts as checked. This differs
		' from the explicit Checked comparison in chkMulti_CheckStateChanged.
		If chkMulti.CheckState Then
			cboMulti.Enabled = False
			opt5Axis.Item(1).Enabled = False
			opt5Axis.Item(1).Checked = True
			opt5Axis.Item(2).Enabled = False
			optXAxis.Item(1).Enabled = False
			optXAxis.Item(1).Checked = True
			optXAxis.Item(2).Enabled = False
			optXAxis.Item(3).Enabled = False
			optYAxis.Item(1).Enabled = False
			optYAxis.Item(1).Checked = True
			optYAxis.Item(2).Enabled = False
			optYAxis.Item(3).Enabled = False
			lblRotation.Visible = False
			' Only the first rotate and tilt boxes and their main labels are hidden here. The
			' trailing labels and the second boxes are left as they are.
			txtRotate.Item(1).Visible = False
			lblTilt.Visible = False
			txtTilt.Item(1).Visible = False
			fraMultiType.Item(1).Visible = False
			fraMultiType.Item(2).Visible = False
			optMulti.Item(1).Visible = False
			optMulti.Item(2).Visible = False
			optMulti.Item(3).Visible = False
			optMulti.Item(4).Visible = False
			optMulti.Item(5).Visible = False
		Else
			' The unchecked branch leaves cboMulti's enabled state unchanged, unlike
			' chkMulti_CheckStateChanged, which re-enables it.
			opt5Axis.Item(1).Enabled = True
			opt5Axis.Item(2).Enabled = True
			optXAxis.Item(1).Enabled = True
			optXAxis.Item(2).Enabled = True
			optXAxis.Item(3).Enabled = True
			optYAxis.Item(1).Enabled = True
			optYAxis.Item(2).Enabled = True
			optYAxis.Item(3).Enabled = True
			fraMultiType.Item(1).Visible = True
			fraMultiType.Item(2).Visible = True
			optMulti.Item(1).Visible = True
			optMulti.Item(2).Visible = True
			optMulti.Item(3).Visible = True
			optMulti.Item(4).Visible = True
			optMulti.Item(5).Visible = True
		End If
	End Sub
	''' <summary>
	''' Rebuilds txtHeaderCode with exactly three number-format lines, LEADING, TRAILING and
	''' DECIMAL, from items 1 to 3, replacing any other group's header text.
	''' </summary>
	Private Sub chkNumFormat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNumFormat.CheckStateChanged
		Dim Index As Short = chkNumFormat.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		' A checked or indeterminate box gives TRUE and an unchecked one gives FALSE. For example,
		' only item 3 checked gives LEADING=FALSE, TRAILING=FALSE, DECIMAL=TRUE.
		If chkNumFormat.Item(1).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
		End If
		If chkNumFormat.Item(2).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
		End If
		If chkNumFormat.Item(3).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Same body as chkNumFormat_CheckStateChanged, so focusing a number-format box shows its lines
	''' again.
	''' </summary>
	Private Sub chkNumFormat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNumFormat.Enter
		Dim Index As Short = chkNumFormat.GetIndex(eventSender)
		txtHeaderCode.Text = ""
		If chkNumFormat.Item(1).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
		End If
		If chkNumFormat.Item(2).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
		End If
		If chkNumFormat.Item(3).CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Return cycles focus through the three number-format boxes, from 3 back to 1. Handled stays
	''' false, because Return's code is not zero.
	''' </summary>
	Private Sub chkNumFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkNumFormat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkNumFormat.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkNumFormat.Item(2).Focus()
			If Index = 2 Then chkNumFormat.Item(3).Focus()
			If Index = 3 Then chkNumFormat.Item(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
End Class
