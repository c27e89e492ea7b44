' Builds the text of attribute definition blocks from the form's check boxes and text boxes, and
' shows it in preview text boxes. The setup block is rebuilt from scratch into the form-level
' Setup string whenever the program-number or material default text changes. It lists one
' ATTRLIST/ATTRLISTDEF pair per checked box, in a fixed order, and is then copied into
' txtSetupCode. The traverse-box handlers rebuild Machine with three blocks (machine name,
' controller type, traverse rate) on any edit, click or focus, while txtMachCode shows only the
' traverse-rate block. Key and leave handlers move focus so the user can step through the fields
' from the keyboard.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Regenerates the whole setup block each time the material default changes. Because the block
	''' is rebuilt from scratch rather than patched, toggling a box and then editing text never
	''' leaves a stale entry behind.
	''' </summary>
	Private Sub txtSetupMatDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupMatDefault.TextChanged
        ' The first assignment replaces Setup instead of appending to it, which discards whatever
        ' the previous build left. The dashed line is the separator that opens every block built
        ' in this file.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Under Option Strict Off the CheckState enum converts to Boolean, so any nonzero state
        ' counts. Checked (1) and Indeterminate (2) both add the entry; only Unchecked (0) skips
        ' it.
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            ' Each entry is a pair: the ATTRLIST name line followed by its ATTRLISTDEF default
            ' line. An empty text box still emits ':ATTRLISTDEF=' with nothing after the equals
            ' sign.
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        ' Program id comes second, right after program number. The order of these If blocks is
        ' exactly the order of entries in the output, so moving a block reorders the list.
        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        ' Example: only program number and material are checked, txtSetupProDefault holds 1001 and
        ' this box holds 6061. The list part is then ':ATTRLIST=program number',
        ' ':ATTRLISTDEF=1001', ':ATTRLIST=material', ':ATTRLISTDEF=6061', placed between the five
        ' header lines and the three closing lines.
        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        ' The preset entries use a fixed naming. Rear Z maps to z, Rear X to x, Front Z to w and
        ' Front X to u, and each Sub box gets a 'sub' variant. The second rear and front sets
        ' reuse the same letters, prefixed with rear2 or front2.
        If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If
        If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If
        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If
        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If
        If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If
        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If
        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If
        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If
        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If
        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If
        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If
        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If
        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If
        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If
        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
        End If
        ' The part, job, company, programmer, operation, date and revision entries come last, in
        ' this order. The label text differs from some control names, e.g. chkPartName emits 'job
        ' name' and chkOperationNumber emits 'operation description'.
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
        ' The three closing lines are appended whatever was checked. With every box unchecked, the
        ' block is just the header and footer with no ATTRLIST lines.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The finished string is pushed to txtSetupCode only at the end, so the preview changes
        ' once per rebuild rather than line by line.
        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Lets Enter in the material default box move focus to the matching material check box.
    ''' </summary>
    Private Sub txtSetupMatDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupMatDefault.KeyDown
        ' KeyCode is narrowed to Short, which Option Strict Off allows without a cast. The Enter
        ' code compared below fits easily.
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Modifier flags sit above the low word in KeyData (Shift &H10000, Control &H20000, Alt
        ' &H40000). Integer division by &H10000 therefore yields 1 for Shift, 2 for Ctrl, 4 for
        ' Alt and their sums, e.g. Ctrl+Shift gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only Enter is acted on. Other keys reach the text box unchanged.
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            chkSetupMat.Focus()
        End If
    End Sub
	
	''' <summary>
	''' Performs the same rebuild as the material handler, triggered by edits to the program-number
	''' default. Both copies must be kept in step, since whichever fires last decides what
	''' txtSetupCode shows.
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
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        End If
        If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If
        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If
        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If
        If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If
        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If
        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If
        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If
        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If
        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If
        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If
        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If
        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If
        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If
        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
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
        ' The footer and display step mirror the material handler. ATTRUSED and ATTRDEFAULT are
        ' fixed at 1 regardless of which boxes were checked.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Enter in the program-number default box jumps to the program-number check box. The Shift
    ''' value is derived the same way as in the material handler.
    ''' </summary>
    Private Sub txtSetupProDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupProDefault.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            chkSetupProNum.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Entering the box switches it to read-only, so the user can place the caret and select text
    ''' but cannot type into it.
    ''' </summary>
    Private Sub txtSpecialCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpecialCode.Enter
        txtSpecialCode.ReadOnly = True
    End Sub

    ''' <summary>
    ''' On leaving, the box is set enabled. ReadOnly, set on entry, is not reversed here.
    ''' </summary>
    Private Sub txtSpecialCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSpecialCode.Leave
        txtSpecialCode.Enabled = True
    End Sub

	
	''' <summary>
	''' Rebuilds Machine with three blocks (machine name, controller type, traverse rate), reading
	''' the current text of txtMachineName, txtController and this box. Machine picks up changes in
	''' the other two boxes only when one of these traverse handlers runs.
	''' </summary>
	Private Sub txtTraverse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.TextChanged
		' Machine is cleared first so that the appends below start from an empty string.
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
		' The machine-name and controller blocks carry formatting lines (CODETYPE,
		' WORD_ADDRESS_BEF/AFT, places, unit flag) plus ATTRUSED. The traverse-rate block below
		' has none of these and uses a 10-character input length instead of 60.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		' Each block opens with the dashed separator and closes with ATTREND. Machine is simply
		' these blocks concatenated, so keep that pairing when adding one.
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
		' Traverse rate is declared as DECIMAL, but the box text is inserted exactly as typed, so
		' any text, including an empty one, goes straight into ATTRDEFAULT.
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		' txtMachCode shows only the traverse-rate block, not all of Machine. It is cleared and
		' then appended to line by line, each append reassigning the control's Text. Example:
		' typing 400 here ends the preview with ':ATTRDEFAULT=400' followed by ':ATTREND'.
		txtMachCode.Text = ""
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
	End Sub

	
	''' <summary>
	''' Does the same work as the TextChanged handler, so simply clicking the box refreshes Machine
	''' and the preview even without an edit.
	''' </summary>
	Private Sub txtTraverse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Click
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
		txtMachCode.Text = ""
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
	End Sub

	
	''' <summary>
	''' Also does the same work, so tabbing into the box refreshes Machine and txtMachCode with the
	''' latest machine name and controller text.
	''' </summary>
	Private Sub txtTraverse_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Enter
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
		txtMachCode.Text = ""
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
	End Sub

	
	''' <summary>
	''' Sends focus to the machine-name box when Enter is pressed in the traverse box.
	''' </summary>
	Private Sub txtTraverse_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTraverse.KeyPress
		' Asc gives the character code. The carriage return produced by Enter is 13, the same
		' value as Keys.Enter, which is why comparing against a Keys member matches the Enter key.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			txtMachineName.Focus()
		End If
		' KeyAscii is not altered above, so writing it back leaves the typed character unchanged.
		' The check below discards the key only when its code is 0.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

    ''' <summary>
    ''' Whenever focus leaves the traverse box, whether by Tab, by mouse or through the Enter
    ''' handler above, it is sent to txtMachineName.
    ''' </summary>
    Private Sub txtTraverse_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Leave
        txtMachineName.Focus()
    End Sub

End Class
