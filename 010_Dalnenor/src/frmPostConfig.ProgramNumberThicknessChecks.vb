' Event handlers for a post-processor configuration form rebuild text blocks in preview boxes
' whenever a check box changes state or gains focus. The setup handlers rebuild the form-level
' Setup string from every setup check box and its default text box, in one fixed order, and copy
' it into txtSetupCode. The slice-cut and high-speed pecking handlers rebuild operation blocks in
' txtMill3DCode and txtDrillCode from five indexed option boxes each. Each rebuild reads all
' related boxes, so the output depends only on the current control state, except where a handler
' first resets a default text box. Key handlers move focus on Enter or the arrow keys, and Option
' Strict Off lets CheckState values act directly as conditions and lets Keys values narrow to
' Short.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Runs when the program-number box is toggled. It syncs the code buttons, resets the
	''' program-number default, then rebuilds the whole setup block. Any CheckState other than
	''' Unchecked counts as true here, so an Indeterminate box behaves like a checked one.
	''' </summary>
	Private Sub chkSetupProNum_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.CheckStateChanged
		' cmdCode(4) and cmdCode(5) are enabled exactly when the program-number box is checked.
		If chkSetupProNum.CheckState Then
			cmdCode(4).Enabled = True
			cmdCode(5).Enabled = True
		Else
			cmdCode(4).Enabled = False
			cmdCode(5).Enabled = False
		End If
		' cmdCode(114) follows chkProName rather than this box, so toggling program number also
		' brings that button back in line with the program-id box.
		If chkProName.CheckState Then
			cmdCode(114).Enabled = True
		Else
			cmdCode(114).Enabled = False
		End If

		' The default is reset before the block is built. Checking writes "1" into the
		' program-number default, replacing anything typed there, and unchecking clears it; the
		' ATTRLISTDEF line below then carries that reset value.
		If chkSetupProNum.CheckState Then
			txtSetupProDefault.Text = "1"
		Else
			txtSetupProDefault.Text = ""
		End If


		' Setup is form-level state that is overwritten from scratch on each rebuild. The
		' separator and the four fixed attribute lines always come first, whatever is checked.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each checked box adds an ATTRLIST name line followed by an ATTRLISTDEF line holding the
		' paired text box's text verbatim, in this fixed order; an empty text box still yields an
		' ATTRLISTDEF= line with nothing after the equals sign. For example, with only program
		' number and thickness checked and defaults "1" and ".125", the lines between the title
		' and ATTRUSED are ATTRLIST=program number, ATTRLISTDEF=1, ATTRLIST=thickness,
		' ATTRLISTDEF=.125.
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


		' The three closing lines are appended even when no box is checked, so an all-unchecked
		' form still produces a complete block holding only the header and footer lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The finished text replaces the preview box contents entirely instead of appending to
		' them.
		txtSetupCode.Text = Setup


	End Sub
	''' <summary>
	''' Rebuilds the same setup block on focus entry, so the preview reflects defaults typed since
	''' the last toggle. Unlike the CheckStateChanged handler, it never writes txtSetupProDefault,
	''' so a typed program number survives.
	''' </summary>
	Private Sub chkSetupProNum_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.Enter

		If chkSetupProNum.CheckState Then
			cmdCode(4).Enabled = True
			cmdCode(5).Enabled = True
		Else
			cmdCode(4).Enabled = False
			cmdCode(5).Enabled = False
		End If
		If chkProName.CheckState Then
			cmdCode(114).Enabled = True
		Else
			cmdCode(114).Enabled = False
		End If

		Dim ProDefault As Object
		If chkSetupProNum.CheckState Then
			ProDefault = "1"
		Else
			ProDefault = ""
		End If


		' The block assembly from here down must stay identical to the one in the
		' CheckStateChanged handlers, because whichever handler ran last decides what txtSetupCode
		' shows.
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
	''' Shift holds the modifier part of KeyData, moved down by dividing by &amp;H10000, the
	''' position of the modifier bits in Keys; the cases below test only KeyCode.
	''' </summary>
	Private Sub chkSetupProNum_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupProNum.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			' The Up and Down arrow keys send focus to the matching default box.
			Case System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.Down
				txtSetupProDefault.Focus()
		End Select
	End Sub
	''' <summary>
	''' Keys.Return has the value 13, the same code as the carriage-return character, so comparing
	''' the character code against it detects the Enter key. Enter moves focus on to the program-id
	''' box.
	''' </summary>
	Private Sub chkSetupProNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupProNum.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkProName.Focus()
		End If
		' The character code is written back to KeyChar, and a zero code marks the press as
		' handled so the check box does not act on it.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Toggling the thickness box resets its default and rebuilds the setup block with the same
	''' layout as the other setup handlers; it leaves the cmdCode buttons untouched.
	''' </summary>
	Private Sub chkSetupThick_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupThick.CheckStateChanged

		' Checking this box overwrites any thickness typed into
		' txtSetupThickDefault with ".125", and the block below is built from that reset value.
		If chkSetupThick.CheckState Then
			txtSetupThickDefault.Text = ".125"
		Else
			txtSetupThickDefault.Text = ""
		End If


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
	Private Sub chkSetupThick_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupThick.Enter

		' Runs on every focus entry, so the thickness default is left as the user typed it.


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

		' Thickness sits fourth, after material and before chord length, in every setup builder.
		' Reordering one handler alone would make the preview depend on which event fired last.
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
	''' Up and Down send focus to the thickness default box, mirroring the program-number handler.
	''' </summary>
	Private Sub chkSetupThick_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupThick.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.Down
				txtSetupThickDefault.Focus()
		End Select
	End Sub
	Private Sub chkSetupThick_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupThick.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Enter skips from the thickness box straight to the chord-length box.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkCoord.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Rebuilds the slice-cut operation block in txtMill3DCode from all five option boxes. chkSlice
	''' is a control array, and every box is read, so the result is the same whichever box changed.
	''' </summary>
	Private Sub chkSlice_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSlice.CheckStateChanged
		Dim Index As Short = chkSlice.GetIndex(eventSender)

		' Assigning the separator first discards the previous block, and each following line is
		' appended to the box's current Text.
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_SLICE_CUT" & vbCrLf
		' Boxes are read by fixed indexes 1 to 5, each adding one OPERLIST line in that order. For
		' example, with boxes 1 and 3 checked the block is the separator, OPERID=MILL_SLICE_CUT,
		' OPERLIST=abs inc, OPERLIST=coolant and OPEREND.
		If chkSlice(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkSlice(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkSlice(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkSlice(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkSlice(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Focus entry repeats the rebuild, so the preview is current even if the box was not toggled.
	''' </summary>
	Private Sub chkSlice_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSlice.Enter
		Dim Index As Short = chkSlice.GetIndex(eventSender)

		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_SLICE_CUT" & vbCrLf
		If chkSlice(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkSlice(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkSlice(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkSlice(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkSlice(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Enter moves focus to the next slice box, wrapping from index 5 back to 1; a press on any
	''' other index leaves focus where it is.
	''' </summary>
	Private Sub chkSlice_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSlice.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkSlice.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkSlice(2).Focus()
			End If
			If Index = 2 Then
				chkSlice(3).Focus()
			End If
			If Index = 3 Then
				chkSlice(4).Focus()
			End If
			If Index = 4 Then
				chkSlice(5).Focus()
			End If
			If Index = 5 Then
				chkSlice(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Checking enables the arc-round entry and sets the misc block to NO_SMALL_ARC=1; unchecking
	''' disables it and writes 0. The assignment replaces all of txtMiscCode, so anything else held
	''' there is lost.
	''' </summary>
	Private Sub chkSmallArc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.CheckStateChanged
		If chkSmallArc.CheckState Then
			txtArcRound.Enabled = True
			txtMiscCode.Text = ":C: NO_SMALL_ARC=1" & vbCrLf
		Else
			txtArcRound.Enabled = False
			txtMiscCode.Text = ":C: NO_SMALL_ARC=0" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Entry rewrites the same enable state and misc line, so both match the box whenever it gains
	''' focus.
	''' </summary>
	Private Sub chkSmallArc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.Enter
		If chkSmallArc.CheckState Then
			txtArcRound.Enabled = True
			txtMiscCode.Text = ":C: NO_SMALL_ARC=1" & vbCrLf
		Else
			txtArcRound.Enabled = False
			txtMiscCode.Text = ":C: NO_SMALL_ARC=0" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Enter goes to txtArcRound only when that box is visible. When the small-arc box is
	''' unchecked, txtArcRound is disabled and so cannot take focus.
	''' </summary>
	Private Sub chkSmallArc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSmallArc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If txtArcRound.Visible Then
				txtArcRound.Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Leaving a checked small-arc box pulls focus to txtArcRound, so the user lands on the
	''' arc-round entry that the check just enabled.
	''' </summary>
	Private Sub chkSmallArc_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.Leave
		If chkSmallArc.CheckState Then
			txtArcRound.Focus()
		End If
	End Sub
	''' <summary>
	''' txtHeaderCode is cleared first, so the header preview always holds exactly one SPACE line:
	''' TRUE when checked and FALSE otherwise.
	''' </summary>
	Private Sub chkSpaces_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.CheckStateChanged
		txtHeaderCode.Text = ""
		If chkSpaces.CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=FALSE" & vbCrLf
		End If
	End Sub
	''' <summary>
	''' Entry rewrites the same single line, keeping the header preview in step with the box.
	''' </summary>
	Private Sub chkSpaces_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.Enter
		txtHeaderCode.Text = ""
		If chkSpaces.CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=FALSE" & vbCrLf
		End If
	End Sub
	Private Sub chkSpaces_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSpaces.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			Case 25
		End Select
	End Sub
	Private Sub chkSpaces_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSpaces.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub chkSpaces_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSpaces.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			Case 24
		End Select
	End Sub
	Private Sub chkSpaces_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.Leave
		Dim s As Object = 0
		If s = 1 Then
		End If
	End Sub
	''' <summary>
	''' Rebuilds the drilling block for the high-speed pecking subtype in txtDrillCode. The OPERID
	''' and OPERSUB lines always come before the OPERLIST lines chosen by the five indexed boxes.
	''' </summary>
	Private Sub chkSpeedPeck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeck.CheckStateChanged
		Dim Index As Short = chkSpeedPeck.GetIndex(eventSender)

		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
		' For example, with only box 2 checked the result is the separator, OPERID=MILL_DRILLING,
		' OPERSUB=HIGH_SPEED_PECKING, OPERLIST=work coord and OPEREND.
		If chkSpeedPeck(1).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkSpeedPeck(2).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkSpeedPeck(3).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkSpeedPeck(4).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkSpeedPeck(5).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		' OPEREND closes the block even when no option is checked, leaving just the header lines
		' and the end marker.
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Entry repeats the rebuild, so the drill preview matches the boxes whenever focus arrives.
	''' </summary>
	Private Sub chkSpeedPeck_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeck.Enter
		Dim Index As Short = chkSpeedPeck.GetIndex(eventSender)

		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
		If chkSpeedPeck(1).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkSpeedPeck(2).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkSpeedPeck(3).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkSpeedPeck(4).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkSpeedPeck(5).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Enter walks focus through the five pecking boxes in index order and wraps from 5 back to 1.
	''' </summary>
	Private Sub chkSpeedPeck_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSpeedPeck.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkSpeedPeck.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkSpeedPeck(2).Focus()
			End If
			If Index = 2 Then
				chkSpeedPeck(3).Focus()
			End If
			If Index = 3 Then
				chkSpeedPeck(4).Focus()
			End If
			If Index = 4 Then
				chkSpeedPeck(5).Focus()
			End If
			If Index = 5 Then
				chkSpeedPeck(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
