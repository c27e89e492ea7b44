' Builds two text blocks from the form's checkboxes: a setup attribute list shown in txtSetupCode
' and a LATHE_CUTOFF operation list shown in txtSpecialCode. The chkCoord and chkCustomerName
' handlers first adjust their own text box, and for the customer name a cmdCode button. They then
' rebuild the whole setup block in the shared Setup field and copy it to txtSetupCode, so each of
' these events regenerates the output from the current state of all seventeen setup checkboxes.
' The chkCutoff handlers are shared by a control array and rebuild the cutoff block straight into
' txtSpecialCode from boxes 1 to 15. Enter moves focus: the setup boxes jump to chkProgrammer, and
' the cutoff boxes step to the next index, wrapping from 15 back to 1.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs whenever chkCoord is ticked or unticked, whether by the user or by code setting
	''' CheckState, and leaves txtSetupCode in step with the new state.
	''' </summary>
	Private Sub chkCoord_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.CheckStateChanged
		' CheckState is used as a Boolean: Unchecked is 0 and reads as False, while Checked (1)
		' and Indeterminate (2) both read as True. A tick overwrites any value already typed in
		' txtCoord with .01.
		If chkCoord.CheckState Then
			txtCoord.Text = ".01"
		Else
			' Unticking empties the box, so a later tick starts again from .01 rather than from
			' the old value.
			txtCoord.Text = ""
		End If
		
        ' The block is rebuilt from scratch on each call, starting with a separator line and four
        ' fixed header lines, so no line from an earlier build survives. For example, with only
        ' chkCoord ticked the result is ten lines: the separator, four header lines,
        ' ":ATTRLIST=chord length", ":ATTRLISTDEF=.01", and the three closing lines.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Each ticked box adds a pair of lines: an ATTRLIST name and an ATTRLISTDEF holding that
        ' box's text. Pairs appear in this fixed order whatever order the boxes were ticked in,
        ' and an empty text box still gives a bare ":ATTRLISTDEF=" line.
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
        ' This reads txtCoord after it was set above, so a fresh tick always produces ".01" here.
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
        ' The three closing lines are written even when no box is ticked, giving an eight-line
        ' block with no ATTRLIST pairs.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Setup is a field shared by every handler that builds this block, and each build replaces
        ' it whole, so txtSetupCode shows the result of whichever handler ran last.
        txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Entering the checkbox repeats the state-change work, so the output is refreshed on focus as
	''' well as on a tick, except that a ticked box fills only an empty txtCoord, so a typed value
	''' is kept.
	''' </summary>
	Private Sub chkCoord_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.Enter
		If chkCoord.CheckState Then
			If txtCoord.Text = "" Then txtCoord.Text = ".01"
		Else
			txtCoord.Text = ""
		End If
		
        ' This is the same block-building sequence as in the other setup handlers, so any change
        ' to the format, order or item names has to be made in each copy to keep the outputs
        ' identical.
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
        ' Unlike in the state-change handler, txtCoord may hold a value the user typed, because a
        ' non-empty box is not reset above.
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
	''' Pressing Enter on chkCoord moves focus to chkProgrammer; every other key passes through.
	''' </summary>
	Private Sub chkCoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCoord.KeyPress
        ' Asc of the Enter key gives 13, which matches the numeric value of Keys.Return, so the
        ' comparison below detects Enter.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkProgrammer.Focus()
        End If
        ' The character is written back unchanged, and Handled is set only when the typed
        ' character has code 0.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' A tick enables button 118 of the cmdCode array and an untick disables it. The customer name
    ''' box is emptied in both cases, so the company name pair built below carries an empty default
    ''' at this point.
    ''' </summary>
    Private Sub chkCustomerName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.CheckStateChanged
        If chkCustomerName.CheckState Then
            cmdCode(118).Enabled = True
            txtCustomerName.Text = ""
        Else
            cmdCode(118).Enabled = False
            txtCustomerName.Text = ""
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
        ' Because txtCustomerName was just cleared, this pair is written as ":ATTRLISTDEF=" with
        ' no value after it.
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
	''' Focusing the box repeats the state-change work, but clears txtCustomerName only while the
	''' box is unticked, so a typed name is kept.
	''' </summary>
	Private Sub chkCustomerName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.Enter
		' Entering the box sets cmdCode(118) to match the current tick, so the button stays in
		' step even if the state changed without a rebuild.
		If chkCustomerName.CheckState Then
			cmdCode(118).Enabled = True
		Else
			cmdCode(118).Enabled = False
			txtCustomerName.Text = ""
		End If
		' This is the same block-building sequence as in the other setup handlers, and it must be
		' kept identical to them.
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
	''' Up and Down move focus to txtCustomerName; Enter is left to KeyPress.
	''' </summary>
	Private Sub chkCustomerName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkCustomerName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' KeyCode was narrowed to Short, and it compares directly with the Keys values for the two
		' arrow keys.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtCustomerName.Focus()
		End If
	End Sub
	
	''' <summary>
	''' As with chkCoord, Enter moves focus to chkProgrammer, and Handled is set only for the zero
	''' character.
	''' </summary>
	Private Sub chkCustomerName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCustomerName.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkProgrammer.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Handles a tick change on any box of the chkCutoff control array. The block is built from all
	''' fifteen boxes, not only the one that changed, so the result depends only on the current
	''' states.
	''' </summary>
	Private Sub chkCutoff_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCutoff.CheckStateChanged
		' GetIndex returns the control-array index of the box that raised the event.
		Dim Index As Short = chkCutoff.GetIndex(eventSender)
		' Writing the separator first replaces the whole text, and each later line is appended by
		' reading the Text property back and concatenating to it.
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_CUTOFF" & vbCrLf
		' Boxes are read in index order 1 to 15, and each ticked box adds one OPERLIST line. For
		' example, with boxes 3 and 9 ticked the block is the separator, the OPERID line,
		' "coolant", "parts catcher" and OPEREND.
		If chkCutoff(1).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkCutoff(2).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkCutoff(3).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkCutoff(4).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkCutoff(5).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkCutoff(6).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkCutoff(7).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkCutoff(8).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkCutoff(9).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkCutoff(10).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkCutoff(11).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkCutoff(12).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkCutoff(13).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkCutoff(14).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkCutoff(15).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' OPEREND closes the block even when nothing is ticked, leaving three lines: the
		' separator, the OPERID line and OPEREND.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Focusing any cutoff box repeats the full build, so txtSpecialCode is refreshed on entry as
	''' well as on a tick change. The two copies must stay identical.
	''' </summary>
	Private Sub chkCutoff_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCutoff.Enter
		Dim Index As Short = chkCutoff.GetIndex(eventSender)
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_CUTOFF" & vbCrLf
		If chkCutoff(1).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkCutoff(2).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkCutoff(3).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkCutoff(4).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkCutoff(5).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkCutoff(6).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkCutoff(7).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkCutoff(8).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkCutoff(9).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkCutoff(10).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkCutoff(11).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkCutoff(12).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkCutoff(13).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkCutoff(14).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkCutoff(15).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Enter on a cutoff box moves focus to the box with the next index, so Enter steps through the
	''' array in order.
	''' </summary>
	Private Sub chkCutoff_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCutoff.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Index identifies which of the fifteen boxes received the key.
		Dim Index As Short = chkCutoff.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Index does not change inside these tests, so at most one of them matches, and an
			' index outside 1 to 15 moves focus nowhere.
			If Index = 1 Then
				chkCutoff(2).Focus()
			End If
			If Index = 2 Then
				chkCutoff(3).Focus()
			End If
			If Index = 3 Then
				chkCutoff(4).Focus()
			End If
			If Index = 4 Then
				chkCutoff(5).Focus()
			End If
			If Index = 5 Then
				chkCutoff(6).Focus()
			End If
			If Index = 6 Then
				chkCutoff(7).Focus()
			End If
			If Index = 7 Then
				chkCutoff(8).Focus()
			End If
			If Index = 8 Then
				chkCutoff(9).Focus()
			End If
			If Index = 9 Then
				chkCutoff(10).Focus()
			End If
			If Index = 10 Then
				chkCutoff(11).Focus()
			End If
			If Index = 11 Then
				chkCutoff(12).Focus()
			End If
			If Index = 12 Then
				chkCutoff(13).Focus()
			End If
			If Index = 13 Then
				chkCutoff(14).Focus()
			End If
			If Index = 14 Then
				chkCutoff(15).Focus()
			End If
			' The last box wraps to the first, so repeated Enter presses cycle through all fifteen
			' boxes.
			If Index = 15 Then
				chkCutoff(1).Focus()
			End If
		End If
		' As in the other KeyPress handlers, the key is returned unchanged, and Handled is set
		' only for the zero character.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
End Class
