' Keeps the text previews of a post configuration in step with the check boxes on the form.
' Toggling or entering the company-name or date box rebuilds the whole setup attribute block into
' txtSetupCode, reading every setup check box and its default text box and using the shared Setup
' string as the buffer. The drill, fine-boring and freeform box arrays each rebuild their own
' operation block, and the integer-format boxes rewrite txtHeaderCode. Each rebuild reads the
' state of every box in its group, so the result does not depend on which box fired or on the
' order in which boxes were toggled. Key handlers move focus along fixed chains: Enter steps to
' the next box and wraps at the end of each array, while Up and Down jump to a text box.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs on every change of the company-name box, including a change made from code. The button
	''' at index 118 of cmdCode follows the box. The default text is cleared in both branches, so
	''' right after a toggle the company name entry always carries an empty default.
	''' </summary>
	Private Sub chkCustomerName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.CheckStateChanged
		
		' With Option Strict Off the CheckState value converts to Boolean. Unchecked (0) is False,
		' while Checked (1) and Indeterminate (2) are both True, so a grayed box counts as checked
		' here and in every test that follows.
		If chkCustomerName.CheckState Then
			cmdCode(118).Enabled = True
			txtCustomerName.Text = ""
		Else
			cmdCode(118).Enabled = False
			txtCustomerName.Text = ""
		End If
		
		' The block is rebuilt from scratch. It has five fixed header lines, then one
		' ATTRLIST/ATTRLISTDEF pair for each checked box in the fixed order below, then three
		' closing lines. The order of the pairs is set by this code, not by the order in which the
		' user checked the boxes.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Example: with only chkSetupMat and chkCustomerName checked, the block has 5 + 2 + 2 + 3
		' = 12 lines, and the material pair comes before the company name pair.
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
		' Because the text box was emptied at the top of this handler, this pair is written with
		' an empty default here.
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If
		' These closing lines are written even when no box is checked, which gives an eight-line
		' block with no list entries.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		' txtSetupCode is replaced whole, so anything typed into it by hand is lost on the next
		' rebuild.
		txtSetupCode.Text = Setup
		
	End Sub
	
	''' <summary>
	''' Runs when the box receives focus, so the preview matches the current boxes even before
	''' anything is toggled. A company name already typed is kept while the box is checked.
	''' </summary>
	Private Sub chkCustomerName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.Enter
		
		' Only the unchecked branch clears the name. A name left in the text box of an unchecked
		' box is therefore removed as soon as focus reaches the box.
		If chkCustomerName.CheckState Then
			cmdCode(118).Enabled = True
		Else
			cmdCode(118).Enabled = False
			txtCustomerName.Text = ""
		End If
		
		' This is the same block as in the toggle handler. Every copy of it in this file has to
		' change together if the block format changes; otherwise the preview would differ
		' depending on whether a box was toggled or merely entered.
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		txtSetupCode.Text = Setup
		
	End Sub
	
	''' <summary>
	''' The Up and Down arrow keys send focus from the box to its text box. Any other key is left to the
	''' box.
	''' </summary>
	Private Sub chkCustomerName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkCustomerName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		' KeyCode carries no modifier bits, so Shift+Up or Ctrl+Down also moves focus to the text
		' box.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtCustomerName.Focus()
		End If
		
	End Sub
	
	''' <summary>
	''' Return moves focus on to the programmer box, which is the next entry after company name in
	''' the setup order.
	''' </summary>
	Private Sub chkCustomerName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCustomerName.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		' Keys.Return has the value 13, the same code as the carriage-return character that
		' KeyPress reports for Enter. That is why a Keys member can be compared with a character
		' code here.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkProgrammer.Focus()
		End If
		' The character is written back unchanged. Only a zero code marks the key as handled, so
		' Handled stays False for Enter and for every other nonzero character.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' Follows the same pattern as the company-name toggle, using the button at index 121 of
	''' cmdCode and txtDate. The date pair therefore gets an empty default right after a toggle.
	''' </summary>
	Private Sub chkDate_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.CheckStateChanged
		
		If chkDate.CheckState Then
			cmdCode(121).Enabled = True
			txtDate.Text = ""
		Else
			cmdCode(121).Enabled = False
			txtDate.Text = ""
		End If
		
		' The full setup block is rebuilt, not only the date pair. Toggling this box therefore
		' also picks up any edits made in the other default text boxes since the last rebuild.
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		txtSetupCode.Text = Setup
		
	End Sub
	
	''' <summary>
	''' Entering the date box keeps a date already typed while checked and rebuilds the block so the
	''' preview is current.
	''' </summary>
	Private Sub chkDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.Enter
		
		If chkDate.CheckState Then
			cmdCode(121).Enabled = True
		Else
			cmdCode(121).Enabled = False
			txtDate.Text = ""
		End If
		
		' This is the same fixed-order block as above. It holds at most 14 pairs, giving 5 + 28 +
		' 3 = 36 lines when every setup box is checked.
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		txtSetupCode.Text = Setup
		
	End Sub
	
	''' <summary>
	''' The Up and Down arrow keys send focus to the date text box.
	''' </summary>
	Private Sub chkDate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkDate.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		' Any modifier held with the arrow key is ignored, because KeyCode holds only the key
		' itself.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtDate.Focus()
		End If
		
	End Sub
	
	''' <summary>
	''' Return steps to the revision box, which is the entry after date in the setup order.
	''' </summary>
	Private Sub chkDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDate.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkRevision.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' chkDrill is a control array, and all its elements share this handler. The sender's index is
	''' read, but the block always reflects elements 1 to 5, so a change to any member of the group
	''' gives the same result.
	''' </summary>
	Private Sub chkDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.CheckStateChanged
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		
		' Each step assigns txtDrillCode.Text again, so the box is rewritten once per line and the
		' last assignment leaves the complete block. The separator, OPERID, OPERSUB and OPEREND
		' lines are written even when no element is checked.
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=DRILLING" & vbCrLf
		' Example: with elements 1 and 3 checked, the block is the separator, OPERID, OPERSUB,
		' ":OPERLIST=abs inc", ":OPERLIST=coolant" and ":OPEREND", six lines in all.
		If chkDrill(1).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkDrill(2).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkDrill(3).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkDrill(4).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkDrill(5).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Rebuilds the same block on focus, so the preview matches the boxes even before any box is
	''' toggled.
	''' </summary>
	Private Sub chkDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.Enter
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=DRILLING" & vbCrLf
		If chkDrill(1).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkDrill(2).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkDrill(3).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkDrill(4).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkDrill(5).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Return cycles focus through elements 1 to 5 and wraps from 5 back to 1. A sender with any
	''' other index keeps focus.
	''' </summary>
	Private Sub chkDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDrill.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkDrill(2).Focus()
			End If
			If Index = 2 Then
				chkDrill(3).Focus()
			End If
			If Index = 3 Then
				chkDrill(4).Focus()
			End If
			If Index = 4 Then
				chkDrill(5).Focus()
			End If
			If Index = 5 Then
				chkDrill(1).Focus()
			End If
		End If
		' Writing the character back leaves Handled False for Enter, so default processing of the
		' key continues after focus has been moved.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' Builds the fine-boring block into txtBoreCode the same way as the drill block, with the same
	''' OPERID but OPERSUB=FINE_BORING. It has seven possible entries, two more than drilling: shift
	''' amount sits between coolant and the tool-change lines, and dwell comes last.
	''' </summary>
	Private Sub chkFineBore_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBore.CheckStateChanged
		Dim Index As Short = chkFineBore.GetIndex(eventSender)
		
		' With all seven elements checked, the block has three header lines, seven entries and
		' OPEREND, eleven lines in all.
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=FINE_BORING" & vbCrLf
		If chkFineBore(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkFineBore(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkFineBore(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkFineBore(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
		End If
		If chkFineBore(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkFineBore(6).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		If chkFineBore(7).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' The focus handler repeats the block so that entering any element refreshes txtBoreCode. Its
	''' list has to match the toggle handler line for line.
	''' </summary>
	Private Sub chkFineBore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBore.Enter
		Dim Index As Short = chkFineBore.GetIndex(eventSender)
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=FINE_BORING" & vbCrLf
		If chkFineBore(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkFineBore(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkFineBore(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkFineBore(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
		End If
		If chkFineBore(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkFineBore(6).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		If chkFineBore(7).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	Private Sub chkFineBore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkFineBore.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkFineBore.GetIndex(eventSender)
		' Enter walks focus from element 1 to element 7 and wraps from 7 back to 1. Any other
		' index leaves focus where it is.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkFineBore(2).Focus()
			End If
			If Index = 2 Then
				chkFineBore(3).Focus()
			End If
			If Index = 3 Then
				chkFineBore(4).Focus()
			End If
			If Index = 4 Then
				chkFineBore(5).Focus()
			End If
			If Index = 5 Then
				chkFineBore(6).Focus()
			End If
			If Index = 6 Then
				chkFineBore(7).Focus()
			End If
			If Index = 7 Then
				chkFineBore(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' The freeform block has no OPERSUB line; it goes from the separator and OPERID straight to
	''' the entries. With nothing checked it is three lines: separator, OPERID and OPEREND.
	''' </summary>
	Private Sub chkFree_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFree.CheckStateChanged
		Dim Index As Short = chkFree.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
		If chkFree(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkFree(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkFree(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkFree(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkFree(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Rebuilds the same freeform block when an element receives focus, so txtMill3DCode is current
	''' before any toggle.
	''' </summary>
	Private Sub chkFree_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFree.Enter
		Dim Index As Short = chkFree.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
		If chkFree(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkFree(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkFree(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkFree(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkFree(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' The freeform group moves focus on Return in KeyDown rather than in KeyPress. The key is
	''' matched by its key code, and no character is read or written back.
	''' </summary>
	Private Sub chkFree_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkFree.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkFree.GetIndex(eventSender)
		' The key code carries no modifiers, so Shift+Enter also advances focus through elements 1
		' to 5 and wraps to 1.
		If KeyCode = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkFree(2).Focus()
			End If
			If Index = 2 Then
				chkFree(3).Focus()
			End If
			If Index = 3 Then
				chkFree(4).Focus()
			End If
			If Index = 4 Then
				chkFree(5).Focus()
			End If
			If Index = 5 Then
				chkFree(1).Focus()
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Rewrites txtHeaderCode with exactly two lines, one for each of elements 1 and 2 of
	''' chkIntFormat.
	''' </summary>
	Private Sub chkIntFormat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.CheckStateChanged
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		
		' While the form shows the Help cursor, the handler returns before touching txtHeaderCode.
		' Changing a box in that mode therefore leaves the header preview as it was.
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then Exit Sub
		
		' The box is emptied first, so any other text it held is discarded and only the two
		' integer-format lines remain.
		txtHeaderCode.Text = ""
		
		' Unlike the other handlers, this one tests against Unchecked explicitly. The effect is
		' the same: an Indeterminate box writes TRUE.
		If chkIntFormat(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=TRUE" & vbCrLf
		Else
			' An unchecked box still writes a line, set to FALSE, so both keys are always present.
			' Example: element 1 checked and element 2 unchecked give ":INT_LEADING=TRUE" followed
			' by ":INT_TRAILING=FALSE".
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=FALSE" & vbCrLf
		End If
		
		If chkIntFormat(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=FALSE" & vbCrLf
		End If
		
	End Sub
End Class
