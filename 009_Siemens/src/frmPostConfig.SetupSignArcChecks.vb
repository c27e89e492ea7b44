' Builds text previews of post-configuration blocks from the form's check boxes and the text boxes
' paired with them. The setup block is rebuilt into the shared Setup field by four handlers, and
' each one emits the same fixed sequence. That sequence is a separator and header, one
' name/default pair per ticked box, then closing markers, and the result is copied into
' txtSetupCode. The sign and small-arc boxes each replace txtMiscCode with a single ":C:" line,
' and the spaces box replaces txtHeaderCode, so each of those previews reflects only the control
' most recently toggled or entered. Key handlers move focus from a check box to its default box or
' to the next check box.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Ticking material seeds its default with STEEL before the block is rebuilt, so a material
	''' typed earlier is overwritten; unticking blanks it. The whole setup text is then regenerated
	''' rather than patched, which keeps the line order the same whichever box changed.
	''' </summary>
	Private Sub chkSetupMat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.CheckStateChanged
		' The CheckState enum converts to 0 for Unchecked, 1 for Checked and 2 for Indeterminate,
		' so any nonzero state, Indeterminate included, counts as ticked here and in every If on a
		' CheckState below.
		If chkSetupMat.CheckState Then
			txtSetupMatDefault.Text = "STEEL"
		Else
			txtSetupMatDefault.Text = ""
		End If
		' Setup is reassigned, not appended to, so repeated events never stack copies of the
		' block; these five lines are the fixed header written regardless of which boxes are
		' ticked.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each ticked box adds a pair: an ATTRLIST name and an ATTRLISTDEF line carrying its text
		' box verbatim, so empty text yields a bare ":ATTRLISTDEF=". Example: with only program
		' number (default 1) and material (STEEL) ticked, the body is header, program number/1,
		' material/STEEL, then the three closing lines. The order of these If blocks is the output
		' order and is repeated in all four builders.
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
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If chkXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If chkWPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If chkUPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
		If chkStartSync.CheckState Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The closing markers are written unconditionally, so with no box ticked the block is
		' still the header plus these three lines and simply has no ATTRLIST entries.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The preview box receives the finished text; Setup keeps the same string for the rest of
		' the form to read.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Entering the material box rebuilds the same block but leaves txtSetupMatDefault alone, so a
	''' material typed after ticking survives and shows in the preview. A change to the line
	''' sequence has to be made here and in the other three builders as well, or the preview will
	''' differ depending on which event ran last.
	''' </summary>
	Private Sub chkSetupMat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.Enter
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
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If chkXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If chkWPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If chkUPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
		If chkStartSync.CheckState Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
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
	
	Private Sub chkSetupMat_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupMat.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The Up and Down arrows jump straight to the material default box so a value can be typed
		' right after ticking. Modifier keys are not checked, so the jump happens with or without
		' them.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtSetupMatDefault.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Return on the material box moves focus on to the chord length box, which is the entry after
	''' material in the setup line order.
	''' </summary>
	Private Sub chkSetupMat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupMat.KeyPress
		' Asc gives the character code; the Enter key arrives as a carriage return, code 13, which
		' equals the value of Keys.Return, so comparing against a Keys member works.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then chkCoord.Focus()
		' The character is written back unchanged and only code 0 is marked handled, so Return and
		' every other key are not suppressed by this handler.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Ticking program number enables cmdCode entries 4 and 5 together, while entry 114 follows the
	''' program id box; the same logic runs again on Enter so the buttons match the boxes.
	''' </summary>
	Private Sub chkSetupProNum_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.CheckStateChanged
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
		' Unlike the Enter handler, this always writes "1" when ticked, so a default typed before
		' the box is re-ticked is lost.
		If chkSetupProNum.CheckState Then
			txtSetupProDefault.Text = "1"
		Else
			txtSetupProDefault.Text = ""
		End If
		' Same block builder as above; it runs after the default is set so the program number line
		' carries the new value.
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
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If chkXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If chkWPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If chkUPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
		If chkStartSync.CheckState Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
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
	''' Entering the box repeats the button enabling, so the buttons stay in step even if the check
	''' state was set without this form's change handler running.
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
		' Entering the box also sets the default. When the box is ticked, an empty
		' txtSetupProDefault becomes "1", and a value typed into it is kept.
		If chkSetupProNum.CheckState Then
			If txtSetupProDefault.Text = "" Then txtSetupProDefault.Text = "1"
		Else
			txtSetupProDefault.Text = ""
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
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If chkXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If chkWPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If chkUPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
		If chkStartSync.CheckState Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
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
	
	Private Sub chkSetupProNum_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupProNum.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Up or Down jumps to the program number default box; as with material, modifier keys make
		' no difference.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtSetupProDefault.Focus()
		End If
	End Sub
	
	Private Sub chkSetupProNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupProNum.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Return advances to the program id box, which follows program number in the setup line
		' order.
		If KeyAscii = System.Windows.Forms.Keys.Return Then chkProName.Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Ticked gives SI=(-1), unticked SI=1. The whole txtMiscCode text is replaced and no line
	''' break is added, unlike the small-arc lines.
	''' </summary>
	Private Sub chkSignI_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignI.CheckStateChanged
		If chkSignI.CheckState Then
			txtMiscCode.Text = ":C: SI=(-1)"
		Else
			txtMiscCode.Text = ":C: SI=1"
		End If
	End Sub
	
	''' <summary>
	''' Entering the box rewrites the same line, so txtMiscCode shows the setting of whichever sign
	''' or small-arc box was last focused or toggled.
	''' </summary>
	Private Sub chkSignI_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignI.Enter
		If chkSignI.CheckState Then
			txtMiscCode.Text = ":C: SI=(-1)"
		Else
			txtMiscCode.Text = ":C: SI=1"
		End If
	End Sub
	
	''' <summary>
	''' Mirrors the SI box for SX: ticked gives SX=(-1), unticked SX=1, replacing all of
	''' txtMiscCode.
	''' </summary>
	Private Sub chkSignX_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignX.CheckStateChanged
		If chkSignX.CheckState Then
			txtMiscCode.Text = ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":C: SX=1"
		End If
	End Sub
	
	Private Sub chkSignX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignX.Enter
		If chkSignX.CheckState Then
			txtMiscCode.Text = ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":C: SX=1"
		End If
	End Sub
	
	''' <summary>
	''' txtArcRound is enabled only while the box is ticked; the misc line uses 1 for ticked and 0
	''' for unticked and ends with a line break.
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
	''' Entering the box resynchronises the enabled state of txtArcRound and the misc line with the
	''' current check state.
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
	
	Private Sub chkSmallArc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSmallArc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Return moves to the rounding box only when it is visible; otherwise focus stays on the
		' check box.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If txtArcRound.Visible Then txtArcRound.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Leaving a ticked box sends focus to txtArcRound whatever control was being moved to, so the
	''' rounding value is visited next; unlike the KeyPress handler, Visible is not checked here.
	''' </summary>
	Private Sub chkSmallArc_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.Leave
		If chkSmallArc.CheckState Then txtArcRound.Focus()
	End Sub
	
	''' <summary>
	''' The header preview is cleared first, so after the append it holds exactly one line,
	''' ":SPACE=TRUE" or ":SPACE=FALSE", followed by CRLF.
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
	''' Entering the box writes the same single line, so the header preview matches the box as soon
	''' as it gains focus.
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
		If KeyCode <> 25 Then
			Exit Sub
		End If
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
		If KeyCode <> 24 Then
			Exit Sub
		End If
	End Sub
	
	Private Sub chkSpaces_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.Leave
	End Sub
End Class
