' Event handlers on the post-configuration form rebuild blocks of attribute definition text
' whenever the machine, controller, customer, date, operation or maximum-line fields are entered,
' clicked or edited. Each block is a dashed separator line, then colon-prefixed KEY=VALUE lines,
' then a closing :ATTREND line, and every line ends in CR LF. Typed field values go into the
' ATTRDEFAULT or ATTRLISTDEF slots. Machine text builds up in the shared Machine string and setup
' text in the shared Setup string; each event rebuilds its string from scratch, and txtMachCode,
' txtSetupCode and txtHeaderCode display the results. KeyPress and KeyDown handlers move focus on
' Enter to give a fixed field order, and the generated-code boxes change ReadOnly or Enabled as
' focus arrives and leaves.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' On entry to the controller box, Machine is rebuilt from empty with the machine-name,
	''' controller-type and traverse-rate blocks. txtMachCode is rebuilt separately and ends up
	''' holding only the controller-type block, so after this event the box and Machine hold
	''' different text.
	''' </summary>
	Private Sub txtController_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Enter
		' Clearing first means each firing gives the same text for the same field values, however
		' many times the event has fired before.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCr & vbLf
		' Field text is inserted exactly as typed; for example, a machine name of M1 produces the
		' line :ATTRDEFAULT=M1.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		' The BEF and AFT lines have the same shape in the controller block below; only the
		' MACHINE= and CONTROLLER= labels differ.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf
		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

		' txtMachCode is built here from literal lines, not copied from Machine. The lines repeat
		' the controller block appended to Machine above, so any change to that block has to be
		' made in both places.
		txtMachCode.Text = ""
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCr & vbLf
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCr & vbLf
		' The traverse-rate block goes to Machine only. It is a DECIMAL descriptor with input
		' length 10, and it has none of the CODETYPE, word-address, places or unit lines that the
		' two character blocks carry.
		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=10" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf
	End Sub


	Private Sub txtController_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtController.KeyPress
		' Asc gives the code of the typed character. Enter arrives as a carriage return, code 13,
		' which equals Keys.Return, so this comparison detects Enter.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Enter in the controller box moves focus on to the traverse-rate box. The keystroke
			' is not swallowed, because Handled is set only for code 0.
			txtTraverse.Focus()
		End If
		' The code is converted back so that a change to KeyAscii made above would take effect. A
		' value of 0 is how a keystroke gets discarded, through Handled below.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub


	''' <summary>
	''' KeyDown sees the key before KeyPress does. On Enter, focus moves to the checkbox that
	''' decides whether the customer name joins the setup list.
	''' </summary>
	Private Sub txtCustomerName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCustomerName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 shifts the modifier bits down; for example, Shift+Enter has
		' KeyData &H1000D and gives 1.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Return Then
			chkCustomerName.Focus()
		End If
	End Sub


	''' <summary>
	''' Any edit to the customer name regenerates the whole setup list into Setup and txtSetupCode.
	''' The result therefore reflects every checkbox and default field as they stand at the time of
	''' the edit, not just this one box.
	''' </summary>
	Private Sub txtCustomerName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCustomerName.TextChanged
		' Plain assignment, not concatenation, resets Setup, so repeated edits do not pile up
		' copies of the block.
		Setup = "*-----------------------------------" & vbCr & vbLf
		Setup = Setup & ":ATTRNAME=setup" & vbCr & vbLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCr & vbLf
		Setup = Setup & ":ATTRSEL=N" & vbCr & vbLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCr & vbLf
		' With Option Strict Off, CheckState converts to Boolean. Unchecked (0) is False, while
		' Checked (1) and Indeterminate (2) both count as True and include the entry.
		If chkSetupProNum.CheckState Then
			' Each included item adds an ATTRLIST name line followed by its ATTRLISTDEF default
			' line. Items appear in the fixed order of these If blocks, not in the order the boxes
			' were ticked.
			Setup = Setup & ":ATTRLIST=program number" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCr & vbLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCr & vbLf
		End If
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCr & vbLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCr & vbLf
		End If
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCr & vbLf
		End If
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCr & vbLf
		End If
		' Example: if only this box is checked and the name is X1, Setup ends up as ten lines.
		' These are the five header lines, :ATTRLIST=company name, :ATTRLISTDEF=X1, and then the
		' three closing lines.
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCr & vbLf
		End If
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCr & vbLf
		End If
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCr & vbLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCr & vbLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCr & vbLf
		End If
		' The closing lines are written even when no box is checked, which gives an eight-line
		' block with an empty list.
		Setup = Setup & ":ATTRUSED=1" & vbCr & vbLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCr & vbLf
		Setup = Setup & ":ATTREND" & vbCr & vbLf
		' Setup is copied to the box only after it is complete, so txtSetupCode changes once per
		' edit.
		txtSetupCode.Text = Setup
	End Sub


	''' <summary>
	''' Enter is handled for this box in both KeyDown and KeyPress, and both send focus to
	''' chkDate.
	''' </summary>
	Private Sub txtDate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtDate.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Return Then
			chkDate.Focus()
		End If
	End Sub


	''' <summary>
	''' Same Enter pattern as the other KeyPress handlers; this one targets chkDate, as KeyDown does. The
	''' character still passes through unless it is 0.
	''' </summary>
	Private Sub txtDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDate.KeyPress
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
	''' This is the same setup-list rebuild as in the customer-name and operation-number handlers,
	''' here triggered by date edits. The three copies must stay identical, because whichever
	''' handler fired last decides what txtSetupCode shows.
	''' </summary>
	Private Sub txtDate_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDate.TextChanged
		Setup = "*-----------------------------------" & vbCr & vbLf
		Setup = Setup & ":ATTRNAME=setup" & vbCr & vbLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCr & vbLf
		Setup = Setup & ":ATTRSEL=N" & vbCr & vbLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCr & vbLf
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCr & vbLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCr & vbLf
		End If
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCr & vbLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCr & vbLf
		End If
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCr & vbLf
		End If
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCr & vbLf
		End If
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCr & vbLf
		End If
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCr & vbLf
		End If
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCr & vbLf
		End If
		' The date text is copied as typed; nothing here parses or formats it.
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCr & vbLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCr & vbLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCr & vbLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCr & vbLf
		Setup = Setup & ":ATTREND" & vbCr & vbLf
		txtSetupCode.Text = Setup
	End Sub


	''' <summary>
	''' Focusing the header code box makes it read-only, so the generated MAXIMUM_LINE text can be
	''' selected but not typed over.
	''' </summary>
	Private Sub txtHeaderCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHeaderCode.Enter
		txtHeaderCode.ReadOnly = True
	End Sub

	''' <summary>
	''' Leave sets Enabled to True. The ReadOnly flag set on Enter is not changed here.
	''' </summary>
	Private Sub txtHeaderCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHeaderCode.Leave
		txtHeaderCode.Enabled = True
	End Sub


	''' <summary>
	''' The library box is disabled as soon as it is entered; its Leave handler enables it again.
	''' </summary>
	Private Sub txtLibrary_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.Enter
		txtLibrary.Enabled = False
	End Sub


	Private Sub txtLibrary_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLibrary.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Enter in the library box moves focus to index 1 of the optSeq control array.
			optSeq(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub


	Private Sub txtLibrary_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.Leave
		' Whichever way the library box is left, focus is sent to optSeq(1) first and the box is
		' re-enabled afterwards.
		optSeq(1).Focus()
		txtLibrary.Enabled = True
	End Sub

	''' <summary>
	''' This follows the same read-only-on-entry rule as the header code box, so the generated
	''' machine text can be selected and copied but not edited.
	''' </summary>
	Private Sub txtMachCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachCode.Enter
		txtMachCode.ReadOnly = True
	End Sub

	Private Sub txtMachCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachCode.Leave
		txtMachCode.Enabled = True
	End Sub

	''' <summary>
	''' A click, an entry or a text change in the machine name box all run this same rebuild, so the
	''' machine-name block is current however the box is reached.
	''' </summary>
	Private Sub txtMachineName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Click

		' Machine is emptied so that the block built below is the start of the string.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

		' txtMachCode is assigned at this point, so it shows only the machine-name block. The
		' controller and traverse blocks appended afterwards reach Machine but not the box.
		txtMachCode.Text = Machine

		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCr & vbLf
		' The controller and traverse defaults are read from their boxes at the time of this
		' event, so Machine also picks up their current text.
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=10" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

	End Sub

	''' <summary>
	''' Entering the box repeats the click rebuild, so tabbing in leaves Machine and txtMachCode
	''' exactly as a click would.
	''' </summary>
	Private Sub txtMachineName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Enter

		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

		txtMachCode.Text = Machine

		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=10" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

	End Sub


	Private Sub txtMachineName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMachineName.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Enter moves focus from the machine name to the controller box. That fires
			' txtController_Enter, which replaces txtMachCode with the controller block.
			txtController.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub


	''' <summary>
	''' Every keystroke rebuilds all three blocks; typing a 20-character name one key at a time runs
	''' the rebuild 20 times. Only the last run matters, because each run starts from empty.
	''' </summary>
	Private Sub txtMachineName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.TextChanged

		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

		' As in the click and enter handlers, the box gets only the machine-name block, taken
		' before the other two blocks are appended.
		txtMachCode.Text = Machine

		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=60" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCr & vbLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCr & vbLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCr & vbLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCr & vbLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCr & vbLf
		Machine = Machine & ":ATTRUSED=1" & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

		Machine = Machine & "*-----------------------------------" & vbCr & vbLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCr & vbLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCr & vbLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCr & vbLf
		Machine = Machine & ":ATTRSEL=N" & vbCr & vbLf
		Machine = Machine & ":ATTRINLEN=10" & vbCr & vbLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCr & vbLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCr & vbLf
		Machine = Machine & ":ATTREND" & vbCr & vbLf

	End Sub


	''' <summary>
	''' Clicking the maximum-line box replaces txtHeaderCode with a single line, discarding any
	''' earlier header text.
	''' </summary>
	Private Sub txtMaxLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.Click
		txtHeaderCode.Text = ""
		' Example: the text 80 produces :MAXIMUM_LINE=80 followed by CR LF. Empty text produces
		' :MAXIMUM_LINE= with nothing after the equals sign.
		txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCr & vbLf
	End Sub

	''' <summary>
	''' Entering the box gives the same single-line header as a click.
	''' </summary>
	Private Sub txtMaxLine_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.Enter
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCr & vbLf
	End Sub


	''' <summary>
	''' Each edit rewrites the header line, so it always matches the current box text.
	''' </summary>
	Private Sub txtMaxLine_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.TextChanged
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCr & vbLf
	End Sub


	''' <summary>
	''' Read-only on entry, like the other generated-code boxes.
	''' </summary>
	Private Sub txtMiscCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Enter
		txtMiscCode.ReadOnly = True
	End Sub


	''' <summary>
	''' Leave sets Enabled to True; ReadOnly stays as Enter left it.
	''' </summary>
	Private Sub txtMiscCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Leave
		txtMiscCode.Enabled = True
	End Sub

	''' <summary>
	''' Enter in the operation number box moves focus to its checkbox, in the same way as the
	''' customer-name and date handlers.
	''' </summary>
	Private Sub txtOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtOperationNumber.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Return Then
			chkOperationNumber.Focus()
		End If
	End Sub


	''' <summary>
	''' A third copy of the setup-list rebuild, here triggered by operation-number edits.
	''' </summary>
	Private Sub txtOperationNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOperationNumber.TextChanged
		Setup = "*-----------------------------------" & vbCr & vbLf
		Setup = Setup & ":ATTRNAME=setup" & vbCr & vbLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCr & vbLf
		Setup = Setup & ":ATTRSEL=N" & vbCr & vbLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCr & vbLf
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCr & vbLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCr & vbLf
		End If
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCr & vbLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCr & vbLf
		End If
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCr & vbLf
		End If
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCr & vbLf
		End If
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCr & vbLf
		End If
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCr & vbLf
		End If
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCr & vbLf
			' The operation number text fills the list entry named operation description.
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCr & vbLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCr & vbLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCr & vbLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCr & vbLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCr & vbLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCr & vbLf
		Setup = Setup & ":ATTREND" & vbCr & vbLf
		txtSetupCode.Text = Setup
	End Sub


	''' <summary>
	''' Entering the optional code box makes it read-only, like the other generated-code boxes.
	''' </summary>
	Private Sub txtOptionalCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOptionalCode.Enter
		txtOptionalCode.ReadOnly = True
	End Sub


	''' <summary>
	''' Leave sets Enabled to True and does not change ReadOnly.
	''' </summary>
	Private Sub txtOptionalCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOptionalCode.Leave
		txtOptionalCode.Enabled = True
	End Sub
End Class
