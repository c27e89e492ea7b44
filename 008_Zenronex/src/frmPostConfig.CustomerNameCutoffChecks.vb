' Builds two blocks of text from the form's check boxes and text boxes and shows them in output
' boxes: a "setup" attribute list in txtSetupCode and a LATHE_CUTOFF operation list in
' txtSpecialCode. Each block is rebuilt from scratch when a related box changes its tick state or
' receives focus. The handler reads every related control each time, so the output matches the
' state of all of them at that moment, not just the one that changed. The customer name box also
' toggles cmdCode(118) and clears txtCustomerName. The key handlers move focus: Up or Down goes to
' the name text box, Enter goes on to chkProgrammer, and Enter steps through cutoff boxes 1 to 15
' and wraps back to 1.
Option Strict Off
Option Explicit On

#Region "Imports statements"
Imports Microsoft.VisualBasic.Compatibility
#End Region

Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs on every change of the customer name box's CheckState, whether from the user or from
    ''' code. It sets the button and the name box first, then rebuilds the whole setup block so the
    ''' company name entry appears or disappears with the tick.
    ''' </summary>
    Private Sub chkCustomerName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.CheckStateChanged
        ' With Option Strict Off the CheckState enum converts to Boolean: Unchecked (0) is False,
        ' while Checked (1) and Indeterminate (2) are True. A grey box therefore counts as ticked
        ' here and in every test below.
        If chkCustomerName.CheckState Then
            cmdCode(118).Enabled = True
            ' The name is cleared on ticking as well, so the company name default written further
            ' down starts empty. With "XYZ Ltd" typed, ticking the box produces ":ATTRLISTDEF="
            ' with nothing after it.
            txtCustomerName.Text = ""
        Else
            cmdCode(118).Enabled = False
            txtCustomerName.Text = ""
        End If
        ' Setup is reassigned here, not appended to, so each call discards the previous text and
        ' builds the block only from the current form state.
        Setup = "*-----------------------------------" & vbCrLf
        ' These four header lines are fixed. Only the ATTRLIST/ATTRLISTDEF pairs between this
        ' header and the trailer vary from call to call.
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Each ticked option adds two lines: the attribute key, then its default copied verbatim
        ' from the paired text box. An unticked option adds nothing. Entries appear in this code
        ' order, not in the order the boxes were clicked.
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
        'REAR

        'MAIN Z
        If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If
        'FRONT

        'MAIN Z
        If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If
        'REAR 2

        'MAIN Z
        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If
        'FRONT 2

        'MAIN Z
        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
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
        ' This reads txtCustomerName after it was set to an empty string above, so this handler
        ' writes the company name key with an empty default.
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
        ' The trailer is fixed. With only the customer name box ticked, the block has ten lines:
        ' separator, four header lines, ":ATTRLIST=company name", ":ATTRLISTDEF=", then ATTRUSED,
        ' ATTRDEFAULT and ATTREND.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The finished text goes into txtSetupCode in one assignment, replacing whatever was shown
        ' before.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' This handler produces the same output as the CheckStateChanged handler. The two bodies have
    ''' to change together, or the setup text will differ depending on whether the box was clicked
    ''' or only focused. Focusing the ticked box keeps a customer name already typed.
    ''' </summary>
    Private Sub chkCustomerName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.Enter
        ' When the box is clicked while unticked, Enter fires first and still sees the box
        ' unticked, so it clears the name; CheckStateChanged then runs with the new state. When
        ' focus arrives by Tab, only this handler runs. On a ticked box the name text is left as
        ' typed, so "XYZ Ltd" becomes ":ATTRLISTDEF=XYZ Ltd".
        If chkCustomerName.CheckState Then
            cmdCode(118).Enabled = True
        Else
            cmdCode(118).Enabled = False
            ' On an unticked box the button is disabled and the name cleared, the same as in the
            ' state-change handler.
            txtCustomerName.Text = ""
        End If
        ' Setup restarts from the separator here too, so focusing the box repeatedly yields the
        ' same text as long as no control changes in between.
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
        'REAR

        'MAIN Z
        If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If
        'FRONT

        'MAIN Z
        If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If
        'REAR 2

        'MAIN Z
        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If
        'FRONT 2

        'MAIN Z
        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If
        'SUB Z
        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If
        'MAIN X
        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If
        'SUB X
        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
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
        ' Unlike the state-change handler, the default here is the name as currently typed,
        ' because this handler clears it only when the box is unticked.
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
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' This overwrites txtSetupCode even when nothing changed, so any hand edits made in that
        ' box are lost when focus enters the customer name box.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Arrow keys on the customer name box jump straight to its text box instead of moving between
    ''' check boxes.
    ''' </summary>
    Private Sub chkCustomerName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkCustomerName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 brings the modifier bits of KeyData down to small numbers.
        ' Keys.Shift is &H10000, Control &H20000 and Alt &H40000, so Shift gives 1, Control 2, Alt
        ' 4, and Shift+Alt gives 5.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only KeyCode is tested, so Shift+Up or Ctrl+Down also moves focus. Or evaluates both
        ' comparisons, which is harmless here.
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtCustomerName.Focus()
        End If
    End Sub
    Private Sub chkCustomerName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCustomerName.KeyPress
        ' Keys.Return has the value 13, which is the character code the Enter key produces in
        ' KeyPress, so comparing the character code with the Keys value detects Enter.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Enter on the customer name box moves on to the programmer box, giving a keyboard
            ' path through the setup options.
            chkProgrammer.Focus()
        End If
        ' KeyAscii is not changed in this handler, so the same character is written back. Handled
        ' is set only when the incoming character code was 0.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' All cutoff check boxes share this handler through the control array. Any one box changing
    ''' rebuilds the whole LATHE_CUTOFF block from every box's state.
    ''' </summary>
    Private Sub chkCutoff_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCutoff.CheckStateChanged
        Dim Index As Short = chkCutoff.GetIndex(eventSender)
        ' The block is built directly in txtSpecialCode.Text: each step reads the box back and
        ' appends to it. The first assignment resets the box, so earlier content never carries
        ' over.
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_CUTOFF" & vbCrLf
        ' Boxes 1 to 15 are tested in index order, and index 0 is never read. With boxes 3 and 5
        ' ticked, the lines after OPERID are ":OPERLIST=coolant" then ":OPERLIST=direct rpm",
        ' whichever was ticked first.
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
            ' Each index maps to one fixed OPERLIST word. Changing the order or meaning of the
            ' boxes in the array changes the output, so the index-to-word pairs must stay in step
            ' with the form.
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        If chkCutoff(9).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        If chkCutoff(10).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkCutoff(11).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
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
        ' OPEREND is written even when no box is ticked. The block is then three lines: separator,
        ' OPERID and OPEREND.
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Focus entering any cutoff box rebuilds the same block as the state-change handler. On a
    ''' click this runs before the tick changes, and CheckStateChanged then rebuilds the block with
    ''' the new state.
    ''' </summary>
    Private Sub chkCutoff_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCutoff.Enter
        Dim Index As Short = chkCutoff.GetIndex(eventSender)
        ' This again starts from the separator line, so repeated focus changes between cutoff
        ' boxes do not stack copies of the block.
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
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkCutoff(11).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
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
        ' Both cutoff handlers end with the same line, so the block always closes the same way no
        ' matter which event built it.
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Pressing Enter on a cutoff box moves focus to the next box in index order, giving keyboard
    ''' travel through the list.
    ''' </summary>
    Private Sub chkCutoff_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCutoff.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkCutoff.GetIndex(eventSender)
        ' The fifteen tests are independent, but Index has a single value, so at most one Focus
        ' call runs per key press.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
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
            ' Box 15 wraps to box 1, making the Enter order a loop. An index outside 1 to 15
            ' matches no test, so focus stays where it is.
            If Index = 15 Then
                chkCutoff(1).Focus()
            End If
        End If
        ' As in the customer name handler, KeyAscii is never altered, so the original character is
        ' restored. Handled is set only for a character code of 0.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
