' Keeps two previews on the post configuration form in step with what the user types: a multi-line
' setup attribute block and a one-line sequence setting. Six text boxes here rebuild the whole
' setup block in their TextChanged handlers. Each rebuild reads every checkbox and its paired text
' box, so the result never depends on which box changed. The block is assembled in the shared
' Setup string and then copied into txtSetupCode. The txtSeq control array, indexed 1 to 3, writes
' a single :C: line into txtMiscCode on text change and on focus, while the KeyDown and KeyPress
' handlers turn Enter into a focus move.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds the full setup block when the programmer default changes. The body matches the
	''' other five rebuild handlers line for line, so a change to the block format must be made in
	''' all six, or the preview will differ depending on which box was edited last.
	''' </summary>
	Private Sub txtProgrammer_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProgrammer.TextChanged

		' Starting with a plain assignment discards the previous block, so Setup holds only the
		' current state. The five header lines are fixed and always come first, whatever is
		' checked.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' CheckState is an enum tested as a Boolean, which Option Strict Off allows. Unchecked (0)
		' is False, while Checked (1) and Indeterminate (2) are both True, so a greyed box still
		' adds its entry. A checked box adds an ATTRLIST name line followed by an ATTRLISTDEF line
		' carrying the paired text verbatim; empty text gives a bare ':ATTRLISTDEF='.
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		' Pairs are appended in a fixed order regardless of which box changed, so the output order
		' is always program number, program id, material, thickness, chord length, part number,
		' job name, company name, programmer, operation description, date, revision, head length,
		' max arc dev.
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
		' This pair reads txtProgrammer, the box whose change triggered this handler, so the new
		' text appears here only when chkProgrammer counts as checked.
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
		' The three closing lines are always added, so with no box checked the result is just the
		' five header lines and these three. Example: only chkSetupMat checked with STEEL typed
		' gives ten lines: the header, ':ATTRLIST=material', ':ATTRLISTDEF=STEEL', then ATTRUSED,
		' ATTRDEFAULT and ATTREND.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The block becomes visible only through this assignment. Setup keeps the same text after
		' the handler returns.
		txtSetupCode.Text = Setup
		
	End Sub
	
	''' <summary>
	''' Enter in the programmer box moves focus to its checkbox; other keys do nothing here.
	''' </summary>
	Private Sub txtProgrammer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProgrammer.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Shift takes the modifier bits above the low 16 bits of KeyData. Shift, Control and Alt
		' are &H10000, &H20000 and &H40000, so Shift+Enter (&H1000D) gives 1 and Ctrl+Alt gives 6.
		' KeyCode has the modifiers stripped, so Shift+Enter or Ctrl+Enter still passes the Enter
		' test below.
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkProgrammer.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same rebuild as the programmer handler, raised by the program id default. Its text lands in
	''' the second ATTRLIST pair when chkProName is checked.
	''' </summary>
	Private Sub txtProName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProName.TextChanged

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
	''' Enter moves focus to chkProName; the Shift value is derived as in the programmer handler.
	''' </summary>
	Private Sub txtProName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkProName.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same rebuild, raised by the revision box. Its text appears in the twelfth position of the
	''' fixed list, after date.
	''' </summary>
	Private Sub txtRevision_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRevision.TextChanged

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
	''' Enter moves focus to chkRevision here. This box also has a KeyPress handler that sends Enter
	''' to chkSetupProNum instead.
	''' </summary>
	Private Sub txtRevision_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtRevision.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkRevision.Focus()
		End If
	End Sub
	
	Private Sub txtRevision_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRevision.KeyPress
		' Asc of the typed character is compared with Keys.Enter, whose value 13 equals the
		' carriage return that Enter produces, so the test matches the Enter key. On a match,
		' focus goes to chkSetupProNum, the checkbox of the first entry in the setup order.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			chkSetupProNum.Focus()
		End If
		' KeyAscii is not altered above, so the same character is written back. Handled is set
		' only for a zero character, the convention by which a KeyAscii of 0 swallows the key.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' txtSeq is a control array, and GetIndex gives the position of the sender. Indices 1, 2 and 3
	''' map to SEQ, SEQ_INCREMENT and MAX_SEQUENCE; any other index leaves txtMiscCode untouched.
	''' </summary>
	Private Sub txtSeq_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSeq.TextChanged
		Dim Index As Short = txtSeq.GetIndex(eventSender)

		If Index = 1 Then
			' The preview is replaced, not appended, so txtMiscCode shows only the line for the
			' sequence box last changed. For example, typing 10 into index 1 gives ':C: SEQ=10'
			' followed by CRLF.
			txtMiscCode.Text = ":C: SEQ=" & txtSeq(1).Text & vbCrLf
		End If
		If Index = 2 Then
			txtMiscCode.Text = ":C: SEQ_INCREMENT=" & txtSeq(2).Text & vbCrLf
		End If
		If Index = 3 Then
			txtMiscCode.Text = ":C: MAX_SEQUENCE=" & txtSeq(3).Text & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Writing the same line on focus makes the preview follow the box the user enters, even before
	''' its text changes.
	''' </summary>
	Private Sub txtSeq_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSeq.Enter
		Dim Index As Short = txtSeq.GetIndex(eventSender)

		If Index = 1 Then
			txtMiscCode.Text = ":C: SEQ=" & txtSeq(1).Text & vbCrLf
		End If
		If Index = 2 Then
			txtMiscCode.Text = ":C: SEQ_INCREMENT=" & txtSeq(2).Text & vbCrLf
		End If
		If Index = 3 Then
			txtMiscCode.Text = ":C: MAX_SEQUENCE=" & txtSeq(3).Text & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Enter cycles focus through the sequence boxes 1 to 2 to 3 and back to 1. Other indices and
	''' other keys leave focus where it is.
	''' </summary>
	Private Sub txtSeq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSeq.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtSeq.GetIndex(eventSender)

		' KeyAscii 13 from Enter matches Keys.Enter, which is also 13. The three separate If tests
		' cannot chain, because Index is read once before any focus change.
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			If Index = 1 Then
				txtSeq(2).Focus()
			End If
			If Index = 2 Then
				txtSeq(3).Focus()
			End If
			If Index = 3 Then
				txtSeq(1).Focus()
			End If
		End If
		' The character is written back unchanged; only a zero value marks the key as handled.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' ReadOnly is set when the generated block gets focus and is not reset on Leave, so after the
	''' first visit the box stays read-only. The rebuild handlers still overwrite its Text, since
	''' ReadOnly only blocks typing.
	''' </summary>
	Private Sub txtSetupCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupCode.Enter
		txtSetupCode.ReadOnly = True
	End Sub
	
	''' <summary>
	''' Leave sets Enabled rather than clearing ReadOnly, so the box ends up enabled and still
	''' read-only.
	''' </summary>
	Private Sub txtSetupCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupCode.Leave
		txtSetupCode.Enabled = True
	End Sub
	
	''' <summary>
	''' Same rebuild, raised by the material default. Its text fills the third ATTRLIST pair when
	''' chkSetupMat is checked.
	''' </summary>
	Private Sub txtSetupMatDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupMatDefault.TextChanged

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
	''' Enter moves focus to chkSetupMat.
	''' </summary>
	Private Sub txtSetupMatDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupMatDefault.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkSetupMat.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same rebuild, raised by the program number default. Its pair is always the first entry after
	''' the header when chkSetupProNum is checked.
	''' </summary>
	Private Sub txtSetupProDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupProDefault.TextChanged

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
	''' Enter moves focus to chkSetupProNum, the same target the revision KeyPress handler uses.
	''' </summary>
	Private Sub txtSetupProDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupProDefault.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkSetupProNum.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same rebuild, raised by the thickness default. Its pair follows material in the fixed order.
	''' </summary>
	Private Sub txtSetupThickDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupThickDefault.TextChanged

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
	''' Enter moves focus to chkSetupThick; as in the other KeyDown handlers, modifier keys do not
	''' stop the move.
	''' </summary>
	Private Sub txtSetupThickDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupThickDefault.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkSetupThick.Focus()
		End If
	End Sub
End Class
