' Builds the text blocks shown in txtSetupCode, txtAttachCode and txtTurningCode from the states
' of checkboxes and text boxes, and moves keyboard focus between these controls. Each rebuild
' starts from scratch. The setup block is a fixed header, then one ATTRLIST/ATTRLISTDEF pair per
' ticked setup option in a fixed order, then a fixed footer, so the output order never depends on
' the order in which boxes were ticked. The Setup and Attach strings are not declared in these
' methods, so the handler that ran last decides their content and what the matching text box
' shows. Pressing Return moves focus to a fixed next control, and the rough array wraps from its
' last box back to its first.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' This runs when the checkbox receives focus, not when its tick changes. It fills an empty program
    ''' id default and rebuilds the whole setup block, so tabbing through the box keeps any
    ''' edited default.
    ''' </summary>
    Private Sub chkProName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.Enter
        ' With Option Strict Off, CheckState converts to Boolean: Unchecked (0) is False, while
        ' Checked (1) and Indeterminate (2) are both True. The cmdCode(114) enable therefore
        ' follows any state other than cleared.
        If chkProName.CheckState Then
            cmdCode(114).Enabled = True
        Else
            cmdCode(114).Enabled = False
        End If
        ' Ticked writes "1" into an empty txtProName and unticked clears it. A value typed there is
        ' kept on focus entry, and that value is what goes into the program id
        ' ATTRLISTDEF below.
        If chkProName.CheckState Then
            ' Only an empty box gets the "1" default. If the user typed "A7", it survives focus
            ' entry and becomes "ATTRLISTDEF=A7" further down.
            If txtProName.Text = "" Then txtProName.Text = "1"
        Else
            txtProName.Text = ""
        End If
        ' Restarts Setup from the header and throws away any block an earlier handler built. Every
        ' item below is appended again from the controls' current values.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' The items are emitted in this fixed order. For example, with only chkSetupProNum ticked
        ' (default "100") and chkProName ticked (text "1"), the body is "ATTRLIST=program number",
        ' "ATTRLISTDEF=100", "ATTRLIST=program id", "ATTRLISTDEF=1".
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        ' Reads txtProName after the default step above has run, so a freshly ticked, empty box
        ' contributes "1" rather than an empty default.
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
        ' The footer is appended unconditionally. With no option ticked, the block is just the
        ' five header lines followed by ATTRUSED, ATTRDEFAULT and ATTREND.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Replaces the whole text box content, so the displayed setup code always matches the
        ' Setup string built in this call.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' KeyCode is the Keys value narrowed to Short. Up and Down move focus to txtProName.
    ''' </summary>
    Private Sub chkProName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProName.KeyDown
        ' KeyCode holds only the key bits without modifiers, so Up (38) and Down (40) fit a Short
        ' and match whether or not Shift, Ctrl or Alt is held.
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 shifts the modifier bits down: Shift gives 1, Ctrl gives 2
        ' and Alt gives 4. For example, Ctrl+Up has KeyData &H20026, which yields 2.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Or evaluates both comparisons. Either arrow key sends focus to the matching text box
        ' instead of letting the arrow move between checkboxes.
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtProName.Focus()
        End If
    End Sub
    Private Sub chkProName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProName.KeyPress
        ' Asc gives the character code of the typed key. Keys.Return has value 13, the same code
        ' as a carriage return, so pressing Enter matches the test below.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Return advances to the material checkbox, skipping the program id text box.
            chkSetupMat.Focus()
        End If
        ' KeyAscii is not changed in this handler, so the character is written back as it was
        ' typed.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Only a NUL character would be marked handled here, which would stop the checkbox from
        ' processing it further.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub chkProStop_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProStop.CheckStateChanged
        ' The label reads "M00" when this box is ticked or when chkOperCW(1) is ticked. It is
        ' empty only when both are clear.
        If chkProStop.CheckState Then
            lblProStop.Text = "M00"
        Else
            If chkOperCW(1).CheckState Then
                lblProStop.Text = "M00"
            Else
                lblProStop.Text = ""
            End If
        End If
        ' The attachable list is emitted when either stop box is ticked. For example, with only
        ' the optional stop ticked, the body is "ATTRLIST=optional stop" followed by
        ' "ATTRLISTDEF=1".
        If chkProStop.CheckState Or chkOptStop.CheckState Then
            Attach = ""
            Attach = "*-----------------------------------" & vbCrLf
            Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
            Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
            Attach = Attach & ":ATTRSEL=N" & vbCrLf
            Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
            If chkProStop.CheckState Then
                Attach = Attach & ":ATTRLIST=program stop" & vbCrLf
                ' The default is a fixed "1", because no text box feeds the stop items.
                Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
            End If
            If chkOptStop.CheckState Then
                Attach = Attach & ":ATTRLIST=optional stop" & vbCrLf
                Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
            End If
            Attach = Attach & ":ATTRUSED=1" & vbCrLf
            Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
            Attach = Attach & ":ATTREND" & vbCrLf
        Else
            ' With both stop boxes clear, ticking chkOperCW(1) or chkOperCW(2) switches to an
            ' OPERID block instead of an attribute list. Otherwise Attach ends up empty.
            If chkOperCW(1).CheckState Or chkOperCW(2).CheckState Then
                Attach = ""
                Attach = "*----------------------------------------------------------" & vbCrLf
                Attach = Attach & ":OPERID=Post Program Stop" & vbCrLf
                Attach = Attach & ":OPERLIST=tape output" & vbCrLf
                Attach = Attach & ":OPEREND" & vbCrLf
            Else
                Attach = ""
            End If
        End If
        ' Only a state change of chkProStop rebuilds the Attach string. The optional stop box is
        ' read here but does not trigger this method.
        txtAttachCode.Text = Attach
    End Sub
    Private Sub chkProStop_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProStop.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Return moves on to the first chkOperCW box.
            chkOperCW(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub chkRevision_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.CheckStateChanged
        ' Both branches empty txtRevision, so any tick change restarts the revision at an empty
        ' value. A ticked revision then appears as "ATTRLISTDEF=" with nothing after it until the
        ' text is filled and the block is rebuilt.
        If chkRevision.CheckState Then
            ' The cmdCode(125) enable tracks the revision tick in the same way as cmdCode(114)
            ' tracks the program id tick.
            cmdCode(125).Enabled = True
            txtRevision.Text = ""
        Else
            cmdCode(125).Enabled = False
            txtRevision.Text = ""
        End If
        ' Rebuilds the full setup block rather than patching one line, so every other ticked item
        ' is refreshed with its current text as well.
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
        ' The revision pair always comes last, just before the footer, whatever else is ticked.
        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' After a tick change, the displayed block shows the revision default already cleared by
        ' the step above.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Like the state-change handler, but it fires on focus. Tabbing into the checkbox keeps a
    ''' ticked revision text and rebuilds the setup block.
    ''' </summary>
    Private Sub chkRevision_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.Enter
        ' A ticked box keeps whatever revision text is present, and only an unticked box is
        ' cleared. This differs from the state-change handler, which clears in both cases.
        If chkRevision.CheckState Then
            cmdCode(125).Enabled = True
        Else
            cmdCode(125).Enabled = False
            txtRevision.Text = ""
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
        ' Uses the revision text exactly as it stands on focus entry, so an edited revision set
        ' before tabbing in appears in ATTRLISTDEF.
        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Overwrites txtSetupCode, so entering this box also refreshes every other setup item from
        ' its text box.
        txtSetupCode.Text = Setup
    End Sub
    Private Sub chkRevision_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRevision.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Return from revision wraps focus back to the program number box, which is the first item
        ' in the setup order.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkSetupProNum.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub chkRough_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.CheckStateChanged
        ' GetIndex returns the array index of the box that raised the event. The block below is
        ' rebuilt from all 17 boxes, so the output is the same whichever box fired.
        Dim Index As Short = chkRough.GetIndex(eventSender)
        ' Writes straight into txtTurningCode.Text, and each append reassigns the Text property
        ' with the grown string.
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_ROUGHING" & vbCrLf
        ' Boxes 1 to 17 map to fixed OPERLIST items in index order. For example, with boxes 1 and
        ' 5 ticked, the block is the separator, "OPERID=LATHE_ROUGHING", "OPERLIST=tool tip
        ' center", "OPERLIST=coolant", "OPEREND".
        If chkRough(1).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        If chkRough(2).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
        End If
        If chkRough(3).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine path type" & vbCrLf
        End If
        If chkRough(4).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkRough(5).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkRough(6).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        If chkRough(7).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        If chkRough(8).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        If chkRough(9).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        If chkRough(10).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        If chkRough(11).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        If chkRough(12).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        End If
        If chkRough(13).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
        End If
        If chkRough(14).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        If chkRough(15).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkRough(16).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        If chkRough(17).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If
        ' OPEREND is always appended. With nothing ticked, the block is just the separator, the
        ' OPERID line and OPEREND.
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Produces the same block as the state-change handler, so focusing any rough box refreshes the
    ''' turning code from the current ticks.
    ''' </summary>
    Private Sub chkRough_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.Enter
        Dim Index As Short = chkRough.GetIndex(eventSender)
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_ROUGHING" & vbCrLf
        ' Reads the boxes as Boolean under Option Strict Off, so an indeterminate box counts as
        ' ticked, just as a checked one does.
        If chkRough(1).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        If chkRough(2).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
        End If
        If chkRough(3).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine path type" & vbCrLf
        End If
        If chkRough(4).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkRough(5).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkRough(6).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        If chkRough(7).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        If chkRough(8).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        If chkRough(9).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        If chkRough(10).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        If chkRough(11).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        If chkRough(12).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        End If
        If chkRough(13).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
        End If
        If chkRough(14).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        If chkRough(15).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkRough(16).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        If chkRough(17).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
    Private Sub chkRough_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRough.KeyPress
        ' Same key handling as the other KeyPress handlers, except that the next focus target
        ' depends on which array member raised the event.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' The index identifies the sending box within the chkRough array. It decides which box
        ' gets focus when Return is pressed.
        Dim Index As Short = chkRough.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Each box from 1 to 16 passes focus to the box with the next index, so repeated
            ' Returns step through the array in order.
            If Index = 1 Then
                chkRough(2).Focus()
            End If
            If Index = 2 Then
                chkRough(3).Focus()
            End If
            If Index = 3 Then
                chkRough(4).Focus()
            End If
            If Index = 4 Then
                chkRough(5).Focus()
            End If
            If Index = 5 Then
                chkRough(6).Focus()
            End If
            If Index = 6 Then
                chkRough(7).Focus()
            End If
            If Index = 7 Then
                chkRough(8).Focus()
            End If
            If Index = 8 Then
                chkRough(9).Focus()
            End If
            If Index = 9 Then
                chkRough(10).Focus()
            End If
            If Index = 10 Then
                chkRough(11).Focus()
            End If
            If Index = 11 Then
                chkRough(12).Focus()
            End If
            If Index = 12 Then
                chkRough(13).Focus()
            End If
            If Index = 13 Then
                chkRough(14).Focus()
            End If
            If Index = 14 Then
                chkRough(15).Focus()
            End If
            If Index = 15 Then
                chkRough(16).Focus()
            End If
            If Index = 16 Then
                chkRough(17).Focus()
            End If
            ' The last box wraps to box 1, so Return cycles through the array without ever leaving
            ' it. An index outside 1 to 17 moves focus nowhere.
            If Index = 17 Then
                chkRough(1).Focus()
            End If
        End If
        ' The character goes back unchanged, because KeyAscii is not altered on any path above.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
