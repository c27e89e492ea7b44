' Keeps several text boxes in step with groups of checkboxes by rebuilding text blocks from the
' current check states. The setup handlers assemble the Setup string, an attribute block with an
' ATTRLIST and ATTRLISTDEF pair for each ticked option, and copy it to txtSetupCode; the drilling,
' pencil, pocket and profile handlers write OPERID-headed blocks to txtDrillCode, txtMill3DCode or
' txtMillCode. Every rebuild starts from scratch, so no lines from an earlier state survive, and
' most groups rebuild on focus entry as well as on a check-state change. Key handlers move focus
' along fixed chains, and Option Strict Off lets them store Keys values and character codes in
' Short variables.
Option Strict Off
Option Explicit On

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	
    ''' <summary>
    ''' Runs whenever the part-name checkbox changes state. Any state but Unchecked, so
    ''' Indeterminate too, enables cmdCode element 117 and resets txtPartName to "1", overwriting
    ''' whatever was typed; Unchecked disables that element and empties the text. The text box is
    ''' set before the block is rebuilt, so a fresh tick makes the job-name entry read
    ''' ":ATTRLISTDEF=1".
    ''' </summary>
    Private Sub chkPartName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.CheckStateChanged
        If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            cmdCode(117).Enabled = True
            txtPartName.Text = "1"
        Else
            cmdCode(117).Enabled = False
            txtPartName.Text = ""
        End If

        ' Setup is assigned rather than appended to, so the result depends only on the current
        ' states and not on the order of clicks. The layout is fixed: five header lines, a list
        ' pair for each ticked option in the order below, then three closing lines. With only part
        ' number ticked the block has 10 lines; with nothing ticked it has 8, and with all
        ' fourteen options ticked 36.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            ' Default text is inserted as typed: an empty text box yields a bare ":ATTRLISTDEF="
            ' line, and text containing a line break spreads over several lines of the block.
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
        ' The job-name entry reads the checkbox and text box that were just updated above, so it
        ' reflects the new state within this same call.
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

        ' The three closing lines are written even when no option is ticked, so every rebuild ends
        ' with ":ATTREND".
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf

        ' The built string reaches the screen only here, and each setup handler in this file ends
        ' with the same copy, so txtSetupCode shows the block from whichever of them ran last.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' This runs on focus entry. Moving onto the checkbox empties txtPartName only when unchecked
    ''' and rebuilds the setup block.
    ''' </summary>
    Private Sub chkPartName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.Enter
        ' Unlike the check-state handler, a ticked box leaves txtPartName untouched here, so a
        ' value typed earlier survives and is read by the rebuild below instead of being reset to
        ' "1".
        If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            cmdCode(117).Enabled = True
        Else
            cmdCode(117).Enabled = False
            txtPartName.Text = ""
        End If

        ' The block and order are the same as in the check-state handler; repeating the rebuild
        ' here brings the block up to date with any default text edited since the last check-state
        ' change.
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
    ''' <summary>
    ''' The Up and Down arrow keys move focus to the part-name text box. KeyCode carries no modifier bits,
    ''' so these keys match with or without Shift, Ctrl or Alt held.
    ''' </summary>
    Private Sub chkPartName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Modifier keys sit in the high bits of KeyData, so integer division by &H10000 leaves 1
        ' for Shift, 2 for Ctrl and 4 for Alt, added together; Ctrl+Shift+Down, for example, gives
        ' 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000


        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtPartName.Focus()
        End If


    End Sub
    Private Sub chkPartName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartName.KeyPress
        ' Keys.Return has the value 13, the carriage-return code that the Enter key produces as a
        ' character, so comparing the character code with it catches Enter.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Return moves focus on to the customer-name checkbox, the link after part number and
            ' part name in the Return chain.
            chkCustomerName.Focus()
        End If

        ' KeyAscii is written back as the character; nothing above changes it, so the key passes
        ' through unchanged, and only a zero code marks the event handled so the checkbox does not
        ' process it.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If


    End Sub
    ''' <summary>
    ''' Does for the part-number option what the part-name handler does: any state but Unchecked
    ''' enables cmdCode element 116 and resets txtPartNumber to "1", while Unchecked disables that
    ''' element and clears the text, all before the shared setup block is rebuilt.
    ''' </summary>
    Private Sub chkPartNumber_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.CheckStateChanged
        If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            cmdCode(116).Enabled = True
            txtPartNumber.Text = "1"
        Else
            cmdCode(116).Enabled = False
            txtPartNumber.Text = ""
        End If

        ' Because Setup starts over here, the block built by an earlier handler is discarded,
        ' including any list pairs for options that have since been unticked.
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
        ' This is the entry controlled by this handler's own checkbox; with the box just ticked it
        ' reads ":ATTRLISTDEF=1", and when the box is unchecked the pair is left out entirely.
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
    ''' <summary>
    ''' This fires when the checkbox gains focus; it empties txtPartNumber only when unchecked and
    ''' rebuilds the setup block even if nothing was clicked.
    ''' </summary>
    Private Sub chkPartNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.Enter
        ' A ticked box keeps the current part-number text, so the rebuild reflects an edited
        ' default instead of the "1" that the check-state handler writes.
        If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            cmdCode(116).Enabled = True
        Else
            cmdCode(116).Enabled = False
            txtPartNumber.Text = ""
        End If

        ' The rebuild also picks up changes in every other ticked option's text box, since all
        ' default texts are read again.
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
    Private Sub chkPartNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartNumber.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Shift gets the modifier bits as in the part-name handler, e.g. 2 while only Ctrl is
        ' held.
        Dim Shift As Short = eventArgs.KeyData \ &H10000


        ' KeyCode carries no modifier bits, so the Up and Down arrow keys send focus to the part number text
        ' box whatever modifiers are held.
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtPartNumber.Focus()
        End If


    End Sub
    Private Sub chkPartNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartNumber.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Return hands focus to the part-name checkbox, whose own Return handler continues on
            ' to the customer-name checkbox.
            chkPartName.Focus()
        End If

        ' The character passes through unchanged, as in the part-name handler; only a zero code
        ' sets Handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If


    End Sub
	''' <summary>
	''' Rebuilds the pecking-drill block in txtDrillCode from the chkPeckDrill control array. The
	''' layout is fixed: a dash line, OPERID, OPERSUB=PECKING, one OPERLIST line for each ticked box
	''' in index order 1 to 5, then OPEREND.
	''' </summary>
	Private Sub chkPeckDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrill.CheckStateChanged
		' GetIndex gives the sender's position in the array, but the rebuild below reads boxes 1
		' to 5 directly, so the result is the same whichever box raised the event.
		Dim Index As Short = chkPeckDrill.GetIndex(eventSender)
		
		' The first assignment discards the previous block, and Text is reassigned on each step,
		' so the box's TextChanged event fires once for each line written. With boxes 2 and 3
		' ticked the block has six lines: dashes, OPERID, OPERSUB, ":OPERLIST=work coord",
		' ":OPERLIST=coolant", ":OPEREND".
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=PECKING" & vbCrLf
		If chkPeckDrill(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkPeckDrill(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkPeckDrill(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkPeckDrill(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkPeckDrill(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Repeats the drilling rebuild when any box of the array gains focus, so txtDrillCode is
	''' refreshed by tabbing in even when no box has changed.
	''' </summary>
	Private Sub chkPeckDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPeckDrill.Enter
		Dim Index As Short = chkPeckDrill.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=PECKING" & vbCrLf
		If chkPeckDrill(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkPeckDrill(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkPeckDrill(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkPeckDrill(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkPeckDrill(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
    ''' <summary>
    ''' Return cycles focus through the array from 1 to 2, 3, 4, 5 and back to 1; pressing Return on
    ''' box 5, for example, sends focus to box 1. An index outside 1 to 5 matches no branch and
    ''' focus stays where it is.
    ''' </summary>
    Private Sub chkPeckDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPeckDrill.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkPeckDrill.GetIndex(eventSender)


        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' The tests are separate Ifs rather than ElseIf, but Index is a local value fixed on
            ' entry, so at most one branch can match.
            If Index = 1 Then
                chkPeckDrill(2).Focus()
            End If
            If Index = 2 Then
                chkPeckDrill(3).Focus()
            End If
            If Index = 3 Then
                chkPeckDrill(4).Focus()
            End If
            If Index = 4 Then
                chkPeckDrill(5).Focus()
            End If
            If Index = 5 Then
                chkPeckDrill(1).Focus()
            End If
        End If

        ' As in the other KeyPress handlers, the character is passed through unchanged and only a
        ' zero code sets Handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If


    End Sub
	''' <summary>
	''' Builds the pencil-cut block in txtMill3DCode from the same five options as the drilling
	''' block but with no OPERSUB line, so with no box ticked it has three lines: dashes, OPERID and
	''' OPEREND.
	''' </summary>
	Private Sub chkPencil_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencil.CheckStateChanged
		Dim Index As Short = chkPencil.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_PENCIL_CUT" & vbCrLf
		If chkPencil(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkPencil(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkPencil(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkPencil(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkPencil(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Focus entry repeats the pencil-cut rebuild so that txtMill3DCode matches the current boxes
	''' even when none of them has changed.
	''' </summary>
	Private Sub chkPencil_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPencil.Enter
		Dim Index As Short = chkPencil.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_PENCIL_CUT" & vbCrLf
		If chkPencil(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkPencil(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkPencil(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkPencil(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkPencil(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Works from KeyDown with KeyCode compared to Keys.Enter rather than from KeyPress, yet gives
	''' the same 1 to 5 and back to 1 focus cycle as the drilling array.
	''' </summary>
	Private Sub chkPencil_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPencil.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = chkPencil.GetIndex(eventSender)


        If KeyCode = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then
                chkPencil(2).Focus()
            End If
            If Index = 2 Then
                chkPencil(3).Focus()
            End If
            If Index = 3 Then
                chkPencil(4).Focus()
            End If
            If Index = 4 Then
                chkPencil(5).Focus()
            End If
            If Index = 5 Then
                chkPencil(1).Focus()
            End If
        End If

    End Sub
	''' <summary>
	''' Writes the pocket block into txtMillCode, the same text box the profile handler writes, so
	''' whichever of the two arrays changed last decides which block is shown there.
	''' </summary>
	Private Sub chkPocket_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPocket.CheckStateChanged
		Dim Index As Short = chkPocket.GetIndex(eventSender)
		
		' This first assignment replaces the whole text box, including a profile block written
		' there earlier.
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_POCKET" & vbCrLf
		If chkPocket(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkPocket(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkPocket(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkPocket(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkPocket(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' Entering any pocket box restores the pocket block in txtMillCode after a profile change has
	''' replaced it.
	''' </summary>
	Private Sub chkPocket_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPocket.Enter
		Dim Index As Short = chkPocket.GetIndex(eventSender)
		
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_POCKET" & vbCrLf
		If chkPocket(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkPocket(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkPocket(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkPocket(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkPocket(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
    ''' <summary>
    ''' Enter steps focus from 1 to 2, 3, 4 and 5, then wraps back to 1; any other key, or an index
    ''' outside 1 to 5, leaves focus alone.
    ''' </summary>
    Private Sub chkPocket_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPocket.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = chkPocket.GetIndex(eventSender)


        If KeyCode = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then
                chkPocket(2).Focus()
            End If
            If Index = 2 Then
                chkPocket(3).Focus()
            End If
            If Index = 3 Then
                chkPocket(4).Focus()
            End If
            If Index = 4 Then
                chkPocket(5).Focus()
            End If
            If Index = 5 Then
                chkPocket(1).Focus()
            End If
        End If

    End Sub
	''' <summary>
	''' The profile array has seven boxes: indices 1 and 2 add machine compensation and display tool
	''' offset, and indices 3 to 7 carry the five options that indices 1 to 5 carry in the pocket,
	''' pencil and drilling arrays. So profile box 3, not box 1, produces "abs inc".
	''' </summary>
	Private Sub chkProfile_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.CheckStateChanged
		Dim Index As Short = chkProfile.GetIndex(eventSender)
		
		' Overwrites txtMillCode, removing any pocket block shown there. With boxes 1 and 5 ticked
		' the block reads: dashes, OPERID=MILL_PROFILE, machine compensation, coolant, OPEREND.
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROFILE" & vbCrLf
		If chkProfile(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		End If
		If chkProfile(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=display tool offset" & vbCrLf
		End If
		If chkProfile(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkProfile(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkProfile(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkProfile(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkProfile(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		' OPEREND is appended whatever is ticked, so even an empty selection leaves a three-line
		' profile block in txtMillCode.
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
End Class
