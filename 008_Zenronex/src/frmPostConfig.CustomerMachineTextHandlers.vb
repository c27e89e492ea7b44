' Keeps the form's generated attribute text in step with what the user types. When the customer
' name or date box changes, the whole setup list is rebuilt into the shared Setup field and shown
' in txtSetupCode. Each entry comes from a check box and its text box. When the machine name box
' changes, is clicked or gains focus, three descriptor blocks are rebuilt into the shared Machine
' field, and only the first block is shown in txtMachCode. The maximum-line box rewrites
' txtHeaderCode. Enter-key handlers move focus forward through the fields. Every builder starts
' from an empty or fixed string and reads the current control values, so its result does not
' depend on earlier calls.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the setup attribute list from nothing whenever the customer name box changes. Each
    ''' optional entry is a pair of lines, ":ATTRLIST=&lt;label&gt;" then ":ATTRLISTDEF=&lt;text box
    ''' contents&gt;". Entries come out in the fixed order of the checks below. A check box that is
    ''' Checked or Indeterminate counts, and only Unchecked is skipped. Every check box and text box
    ''' is read, not just this one, so the result reflects the whole form at the moment of the
    ''' change.
    ''' </summary>
    Private Sub txtCustomerName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCustomerName.TextChanged
        ' Assigning rather than appending discards the previous Setup text, so repeated events
        ' never pile up duplicate entries.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf

        ' Example: suppose only chkPartNumber (holding P-100) and chkRevision (holding B) are
        ' ticked. The output is the five header lines, then the part number / P-100 pair, then the
        ' revision / B pair, then the three closing lines, twelve lines in all. With nothing
        ' ticked the output is eight lines. An empty text box still yields a pair, with nothing
        ' after ":ATTRLISTDEF=".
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

        If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If

        If chkRear1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If

        If chkRear1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If

        If chkRear1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If

        If chkRear1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If

        ' The emitted labels do not follow the control names. The Front1 main Z box is written as
        ' "w preset" and the main X box as "u preset", and the same w/u naming is used for the sub
        ' and Front2 boxes below.
        If chkFront1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If

        If chkFront1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If

        If chkFront1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If

        If chkFront1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If

        ' The "rear2" and "front2" prefixes keep these labels apart from the first set above.
        ' Without them, for example, Rear1 and Rear2 main Z would both produce "z preset".
        If chkRear2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If

        If chkRear2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If

        If chkRear2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If

        If chkRear2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If

        If chkFront2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If

        If chkFront2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If

        If chkFront2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If

        If chkFront2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
        End If

        If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If

        If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If

        ' The customer name itself only appears when its check box is ticked. Typing in the box
        ' while it is unticked still rebuilds the list, but without the name.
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

        ' Date and revision close the optional entries. The order of these If blocks is the order
        ' the entries appear in the output.
        If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If

        If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If

        ' These closing lines are appended unconditionally, so the block always ends with :ATTREND
        ' even when no entry was selected.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The text box is overwritten with the whole string, and the class-level Setup field keeps
        ' the same text.
        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Enter in the customer name box steps focus to its own check box.
    ''' </summary>
    Private Sub txtCustomerName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCustomerName.KeyDown
        ' Assigning the Keys value to a Short is an implicit narrowing conversion, which Option
        ' Strict Off permits.
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData carries the Shift, Control and Alt flags at &H10000, &H20000 and &H40000.
        ' Integer division by &H10000 therefore gives 1 for Shift, 2 for Control, 4 for Alt, and
        ' sums for combinations; Ctrl+Shift+Enter gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            chkCustomerName.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same builder as the customer name handler, run when the date text changes. The two bodies
    ''' are separate copies, so any change to entry order, labels or header lines must be made in
    ''' both, or the output will differ depending on which box was edited last.
    ''' </summary>
    Private Sub txtDate_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDate.TextChanged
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

        If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If

        If chkRear1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If

        If chkRear1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If

        If chkRear1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If

        If chkRear1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If

        If chkFront1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If

        If chkFront1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If

        If chkFront1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If

        If chkFront1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If

        If chkRear2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If

        If chkRear2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If

        If chkRear2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If

        If chkRear2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If

        If chkFront2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If

        If chkFront2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If

        If chkFront2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If

        If chkFront2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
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

        ' The date goes into the list exactly as typed, with no parsing or formatting. Partial
        ' input in the middle of an edit is emitted as it stands.
        If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If

        If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If

        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Enter in the date box moves focus to the date check box.
    ''' </summary>
    Private Sub txtDate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtDate.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            chkDate.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Character-level Enter handling for the date box. The carriage return arrives as character
    ''' 13, which equals Keys.Enter, and focus moves to the part-number check box.
    ''' </summary>
    Private Sub txtDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDate.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            chkPartNumber.Focus()
        End If
        ' Follows the older keyboard pattern in which setting KeyAscii to 0 swallows a key. The
        ' character is written back, and a zero value marks the event handled so the text box does
        ' not insert it. As written, only a NUL character reaches the Handled branch.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Entering the generated header box makes it read-only, so its text can be selected and copied
    ''' but not typed over.
    ''' </summary>
    Private Sub txtHeaderCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHeaderCode.Enter
        txtHeaderCode.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Leaving sets Enabled to True but leaves ReadOnly alone, so after the first visit the box
    ''' stays read-only.
    ''' </summary>
    Private Sub txtHeaderCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHeaderCode.Leave
        txtHeaderCode.Enabled = True
    End Sub

    ''' <summary>
    ''' Disabling the library box as soon as it gains focus stops it from taking any typing. The
    ''' Leave handler turns it back on and sends focus to optSeq(1).
    ''' </summary>
    Private Sub txtLibrary_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.Enter
        txtLibrary.Enabled = False
    End Sub
    ''' <summary>
    ''' Enter in the library box jumps to element 1 of the optSeq control array. The KeyAscii
    ''' write-back and zero check work as in the date box handler.
    ''' </summary>
    Private Sub txtLibrary_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLibrary.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            optSeq(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Focus moves to optSeq(1) before the box is re-enabled, so the library box comes back enabled
    ''' without holding focus.
    ''' </summary>
    Private Sub txtLibrary_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.Leave
        optSeq(1).Focus()
        txtLibrary.Enabled = True
    End Sub
    ''' <summary>
    ''' Same read-only-on-entry behaviour as the header code box, applied to the machine code
    ''' output.
    ''' </summary>
    Private Sub txtMachCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachCode.Enter
        txtMachCode.ReadOnly = True
    End Sub

    Private Sub txtMachCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachCode.Leave
        txtMachCode.Enabled = True
    End Sub
    ''' <summary>
    ''' Rebuilds the shared Machine field whenever the machine name changes. It emits three
    ''' attribute blocks in order: machine name, controller type and traverse rate. Each block opens
    ''' with the dashed separator and closes with :ATTREND. Their defaults are read from
    ''' txtMachineName, txtController and txtTraverse as they stand when the event fires.
    ''' </summary>
    Private Sub txtMachineName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.TextChanged
        ' Starting from an empty string keeps the blocks from piling up; appending to the old
        ' value would add another three blocks on every keystroke.
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        ' The two character descriptors allow 60 characters of input; the decimal traverse rate
        ' below allows 10.
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        ' txtMachCode is assigned after the first block only, so the display shows just the
        ' machine-name block while Machine goes on to hold all three. For machine name LATHE1, the
        ' displayed block contains ":ATTRDEFAULT=LATHE1", then the FORMAT, word-address, place and
        ' NON_CONVERT lines, and ends with ":ATTRUSED=1" and ":ATTREND".
        txtMachCode.Text = Machine
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        ' The controller value is read only when this handler runs. Editing txtController does not
        ' trigger it, because the Handles clause names only txtMachineName.
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        ' The traverse-rate block is shorter than the two above. It has a DECIMAL value type and
        ' ends straight after its default, with no CODETYPE, word-address, place, unit or ATTRUSED
        ' lines.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Identical builder run on a click, so Machine and txtMachCode are refreshed even when the
    ''' text has not changed. The TextChanged, Click and Enter copies must be kept in step.
    ''' </summary>
    Private Sub txtMachineName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Click
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        txtMachCode.Text = Machine
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Identical builder run when the box gains focus. This refreshes Machine from the current
    ''' controller and traverse boxes before any typing.
    ''' </summary>
    Private Sub txtMachineName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Enter
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        txtMachCode.Text = Machine
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Enter in the machine name box moves on to the controller box, whose value also feeds
    ''' Machine.
    ''' </summary>
    Private Sub txtMachineName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMachineName.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            txtController.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Replaces the header code with a single line built from the maximum-line box. Clearing and
    ''' then appending has the same effect as a plain assignment, so any earlier header text is
    ''' lost. For 80 the box holds ":MAXIMUM_LINE=80" and a line break. An empty box gives
    ''' ":MAXIMUM_LINE=" alone, because the text is copied without checking that it is a number.
    ''' </summary>
    Private Sub txtMaxLine_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.TextChanged
        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
    End Sub
    ''' <summary>
    ''' Click repeats the same rewrite, so the header reflects the box even when its text has not
    ''' changed.
    ''' </summary>
    Private Sub txtMaxLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.Click
        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
    End Sub
    ''' <summary>
    ''' Gaining focus rewrites the header the same way, overwriting anything else that was in
    ''' txtHeaderCode.
    ''' </summary>
    Private Sub txtMaxLine_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.Enter
        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
    End Sub
    ''' <summary>
    ''' The misc code output box follows the same read-only-on-entry pattern as the header and
    ''' machine code boxes.
    ''' </summary>
    Private Sub txtMiscCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Enter
        txtMiscCode.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Leaving re-enables the misc box, while ReadOnly stays as set on entry.
    ''' </summary>
    Private Sub txtMiscCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Leave
        txtMiscCode.Enabled = True
    End Sub
End Class
