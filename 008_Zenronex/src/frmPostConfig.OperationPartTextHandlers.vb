' Rebuilds a text block of colon-prefixed attribute lines for a setup list whenever the
' operation-number, part-name or part-number text box changes, and shows the result in
' txtSetupCode. Each TextChanged handler discards the previous contents of the class-level Setup
' string and writes it again from scratch: a fixed header, then one ATTRLIST/ATTRLISTDEF pair for
' each option whose check box is set, then a fixed footer. The three handlers build identical
' text, so whichever of the three boxes changed, the output depends only on the current state of
' every check box and text box. The KeyDown handlers move focus from a text box to its matching
' check box when Enter is pressed. The txtOptionalCode handlers only toggle that box's ReadOnly
' and Enabled properties on focus changes.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs on every edit to the operation-number box, including each keystroke, so txtSetupCode
    ''' always reflects the box's current text. The output is the same as from the part-name and
    ''' part-number handlers, so any change to the format has to be made in all three copies to keep
    ''' the text consistent whichever box is edited.
    ''' </summary>
    Private Sub txtOperationNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOperationNumber.TextChanged
        ' Assigning rather than appending clears whatever an earlier call left in Setup, so each
        ' call produces exactly one block and never accumulates old entries.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        ' These five header lines are written unconditionally, so even with no boxes checked the
        ' block still has its header and footer and eight lines in total.
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf

        ' CheckState is an enum (Unchecked = 0, Checked = 1, Indeterminate = 2) converted to
        ' Boolean here, so any non-zero state, including Indeterminate, adds the entry.
        If chkSetupProNum.CheckState Then
            ' Each entry is an ATTRLIST label line followed immediately by its ATTRLISTDEF default
            ' line; the pairing relies on both lines always being appended together inside the
            ' same If.
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            ' The text box value is copied as typed, with no trimming or checks, so an empty box
            ' yields a bare ":ATTRLISTDEF=" line.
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

        ' The order of the If blocks fixes the order of entries in the output, independent of the
        ' order in which the user ticked the boxes.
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

        ' The Front1 Z and X presets are written under the labels "w preset" and "u preset", not
        ' "z" and "x"; the label strings, not the control names, are what end up in the output.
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

        ' The second rear and front groups reuse the first group's labels with a "rear2" or
        ' "front2" prefix, keeping every label in the block distinct.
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

        ' The part and job fields follow the preset entries, so in any output the presets come
        ' first, then part number, job name, company, programmer, operation, date and revision.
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

        ' This reads txtOperationNumber.Text, which already holds the edit that raised this event,
        ' so the default reflects the keystroke just typed.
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

        ' These three footer lines end the block; like the header they are always written.
        ' Example: with only program id (text "P7") and part number (empty) checked, the result is
        ' the 5 header lines, four entry lines (":ATTRLIST=program id", ":ATTRLISTDEF=P7",
        ' ":ATTRLIST=part number", ":ATTRLISTDEF="), and these 3 lines, 12 lines in all, each
        ' ending in CR LF.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The whole display is replaced, so any manual edit made in txtSetupCode is overwritten
        ' the next time one of these handlers fires.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Enter in the operation-number box moves focus to the check box beside it instead of
    ''' inserting text.
    ''' </summary>
    Private Sub txtOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtOperationNumber.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' KeyCode carries the key without modifier bits, so Shift+Enter or Ctrl+Enter also move
        ' the focus.
        If KeyCode = System.Windows.Forms.Keys.Return Then
            chkOperationNumber.Focus()
        End If
    End Sub
    ''' <summary>
    ''' On gaining focus the optional-code box becomes read-only: its text can still be selected and
    ''' copied but not typed over.
    ''' </summary>
    Private Sub txtOptionalCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOptionalCode.Enter
        txtOptionalCode.ReadOnly = True
    End Sub
    Private Sub txtOptionalCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOptionalCode.Leave
        ' Leaving the box sets Enabled; ReadOnly is not changed here, so it keeps the value set on
        ' entry.
        txtOptionalCode.Enabled = True
    End Sub
    ''' <summary>
    ''' Same rebuild as the operation-number handler, triggered by edits to the part-name box; the
    ''' part-name text appears under the "job name" label.
    ''' </summary>
    Private Sub txtPartName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartName.TextChanged
        ' Starting again from the separator line means the block never carries entries from a
        ' previous state of the form.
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

        ' Here the box being edited feeds its own entry, so only the "job name" default changes
        ' between consecutive calls triggered by typing in it.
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

        ' ATTRUSED and ATTRDEFAULT are fixed at 1 regardless of how many entries were added,
        ' including none.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Overwrites the displayed block with the freshly built text.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Enter in the part-name box sends focus to chkPartName, whose state decides whether the "job
    ''' name" entry appears.
    ''' </summary>
    Private Sub txtPartName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPartName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only the Return key is acted on; every other key passes through to the text box
        ' unchanged.
        If KeyCode = System.Windows.Forms.Keys.Return Then
            chkPartName.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same rebuild again, fired by edits to the part-number box; the header, the entry order and
    ''' the footer match the other two handlers exactly.
    ''' </summary>
    Private Sub txtPartNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartNumber.TextChanged
        ' Resets Setup to a single separator line before the header fields are appended.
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

        ' The part-number entry reads the box that raised this event, so its default reflects the
        ' edit just made, while every other default is read from its own box as it stands.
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

        ' The closing ATTREND line is always last, after all optional entries.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The finished block replaces the text shown in txtSetupCode.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Enter in the part-number box moves focus to chkPartNumber, letting the user switch the entry
    ''' on or off straight from the keyboard.
    ''' </summary>
    Private Sub txtPartNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPartNumber.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Compares KeyCode only, so Enter moves the focus with or without Shift, Ctrl or Alt held.
        If KeyCode = System.Windows.Forms.Keys.Return Then
            chkPartNumber.Focus()
        End If
    End Sub
End Class
