' Rebuilds text blocks of post-processor attribute definitions from the form's fields and shows
' them in preview boxes as the user types. Four TextChanged handlers (revision, material, program
' number and thickness defaults) each rebuild the same "setup" LIST block. They write it into the
' form-level Setup field and copy it to txtSetupCode, so whichever field changed, the block
' reflects every checkbox and default box at that moment. The txtSeq control array writes one
' sequence line to txtMiscCode, and Return moves focus round its three boxes. txtTraverse rebuilds
' the Machine field with four descriptor blocks but previews only the traverse-rate block in
' txtMachCode. Setup and Machine are overwritten on every rebuild, so the last handler to run
' decides their contents.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the block as a fixed five-line header, then one ATTRLIST/ATTRLISTDEF pair for each
    ''' ticked option in a fixed order, then a three-line footer. For example, with only program
    ''' number ticked (default "100") and revision ticked (text "B"), the result is the header,
    ''' ":ATTRLIST=program number", ":ATTRLISTDEF=100", ":ATTRLIST=revision", ":ATTRLISTDEF=B", then
    ''' the footer, each line ending in CRLF.
    ''' </summary>
    Private Sub txtRevision_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRevision.TextChanged

        ' Plain assignment rather than appending starts Setup afresh, so entries from earlier
        ' keystrokes or unticked options never pile up.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' CheckState is compared with False, which is 0, the value of Unchecked, so both Checked
        ' and Indeterminate count as ticked and add the pair.
        If chkSetupProNum.CheckState <> False Then 'program number
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            ' The box text goes in raw, so an empty box yields a bare ":ATTRLISTDEF=" line, and a
            ' line break typed into the box would split the entry across lines.
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If chkProName.CheckState <> False Then 'program id
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        If chkSetupMat.CheckState <> False Then 'material
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If chkSetupThick.CheckState <> False Then 'thickness
            Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
        End If
        If chkCoord.CheckState <> False Then 'chord length
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkPartNumber.CheckState <> False Then 'part number
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If chkPartName.CheckState <> False Then 'job name
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If chkCustomerName.CheckState <> False Then 'company name
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If chkProgrammer.CheckState <> False Then 'programmer
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If chkOperationNumber.CheckState <> False Then 'operation description
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState <> False Then 'date
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        ' chkMinMax elements 1 to 6 map in order to x min, x max, y min, y max, z min and z max;
        ' this block reads no other element of the array.
        If chkMinMax(1).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
        End If
        If chkMinMax(2).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
        End If
        If chkMinMax(3).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
        End If
        If chkMinMax(4).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
        End If
        If chkMinMax(5).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
        End If
        If chkMinMax(6).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
        End If
        ' Revision is the last optional pair, so it always follows the min/max entries when both
        ' are ticked.
        If chkRevision.CheckState <> False Then 'revision
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        ' The footer is written even when nothing is ticked, giving a block of header and footer
        ' only, eight lines in all.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The preview is set once, from the finished string, so it changes a single time per
        ' event.
        txtSetupCode.Text = Setup

    End Sub

    ''' <summary>
    ''' GetIndex returns which element of the txtSeq control array raised the event, and each index
    ''' from 1 to 3 writes its own keyword. The whole of txtMiscCode is replaced, so only the most
    ''' recently edited sequence value shows. For example, typing "10" into element 2 gives ":C:
    ''' SEQ_INCREMENT=10" plus CRLF. Any other index leaves txtMiscCode as it was.
    ''' </summary>
    Private Sub txtSeq_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSeq.TextChanged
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
    ''' Repeats the TextChanged mapping on focus, so tabbing into a sequence box shows its line
    ''' without any edit being made.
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
    ''' Return cycles focus through the three sequence boxes: 1 to 2, 2 to 3, and 3 back to 1.
    ''' </summary>
    Private Sub txtSeq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSeq.KeyPress
        ' Asc of the typed character is compared with Keys.Return, whose value 13 is also the code
        ' of the carriage-return character that Enter produces in KeyPress.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txtSeq.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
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
        ' KeyChar is written back unchanged, and the key is suppressed only when its code is 0.
        ' Return is therefore not marked handled and still reaches the box after focus has moved.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Entering the generated setup text makes the box read-only. The Leave handler does not clear
    ''' ReadOnly, so the box stays read-only afterwards.
    ''' </summary>
    Private Sub txtSetupCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupCode.Enter
        txtSetupCode.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Leaving the box sets Enabled to True and leaves ReadOnly untouched.
    ''' </summary>
    Private Sub txtSetupCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupCode.Leave
        txtSetupCode.Enabled = True
    End Sub

    ''' <summary>
    ''' Produces the same setup block as the other builders whenever the material default changes. A
    ''' change to the format has to be copied into every one of these handlers, or the preview will
    ''' depend on which field was edited last.
    ''' </summary>
    Private Sub txtSetupMatDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupMatDefault.TextChanged

        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        If chkSetupProNum.CheckState <> False Then 'program number
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If chkProName.CheckState <> False Then 'program id
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        ' The material pair reads txtSetupMatDefault, the box that raised this event, so the new
        ' text shows in the block at once when material is ticked.
        If chkSetupMat.CheckState <> False Then 'material
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If chkSetupThick.CheckState <> False Then 'thickness
            Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
        End If
        If chkCoord.CheckState <> False Then 'chord length
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkPartNumber.CheckState <> False Then 'part number
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If chkPartName.CheckState <> False Then 'job name
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If chkCustomerName.CheckState <> False Then 'company name
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If chkProgrammer.CheckState <> False Then 'programmer
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If chkOperationNumber.CheckState <> False Then 'operation description
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState <> False Then 'date
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If chkMinMax(1).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
        End If
        If chkMinMax(2).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
        End If
        If chkMinMax(3).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
        End If
        If chkMinMax(4).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
        End If
        If chkMinMax(5).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
        End If
        If chkMinMax(6).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
        End If
        If chkRevision.CheckState <> False Then 'revision
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        ' ATTRUSED and ATTRDEFAULT are fixed at 1 regardless of which options are ticked.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup

    End Sub

    ''' <summary>
    ''' Enter in the material default box moves focus to its checkbox, which lets the user confirm
    ''' the value and then toggle the option from the keyboard.
    ''' </summary>
    Private Sub txtSetupMatDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupMatDefault.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' KeyCode holds only the key without modifiers, so Shift+Return or Ctrl+Return also moves
        ' focus.
        If KeyCode = System.Windows.Forms.Keys.Return Then
            chkSetupMat.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the same setup block whenever the program number default changes, reading all the
    ''' other boxes as they stand.
    ''' </summary>
    Private Sub txtSetupProDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupProDefault.TextChanged

        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Program number is the first optional entry, so when ticked it is always the first
        ' ATTRLIST in the block.
        If chkSetupProNum.CheckState <> False Then 'program number
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If chkProName.CheckState <> False Then 'program id
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        If chkSetupMat.CheckState <> False Then 'material
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If chkSetupThick.CheckState <> False Then 'thickness
            Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
        End If
        If chkCoord.CheckState <> False Then 'chord length
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkPartNumber.CheckState <> False Then 'part number
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If chkPartName.CheckState <> False Then 'job name
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If chkCustomerName.CheckState <> False Then 'company name
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If chkProgrammer.CheckState <> False Then 'programmer
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If chkOperationNumber.CheckState <> False Then 'operation description
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState <> False Then 'date
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If chkMinMax(1).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
        End If
        If chkMinMax(2).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
        End If
        If chkMinMax(3).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
        End If
        If chkMinMax(4).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
        End If
        If chkMinMax(5).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
        End If
        If chkMinMax(6).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
        End If
        If chkRevision.CheckState <> False Then 'revision
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Overwrites txtSetupCode with the whole block; nothing typed into the preview survives a
        ' rebuild.
        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Enter in the program number default box moves focus to chkSetupProNum.
    ''' </summary>
    Private Sub txtSetupProDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupProDefault.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Return Then
            chkSetupProNum.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the same setup block whenever the thickness default changes.
    ''' </summary>
    Private Sub txtSetupThickDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupThickDefault.TextChanged

        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        If chkSetupProNum.CheckState <> False Then 'program number
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If chkProName.CheckState <> False Then 'program id
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        If chkSetupMat.CheckState <> False Then 'material
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        ' The thickness pair reads txtSetupThickDefault, the box that raised this event.
        If chkSetupThick.CheckState <> False Then 'thickness
            Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
        End If
        If chkCoord.CheckState <> False Then 'chord length
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkPartNumber.CheckState <> False Then 'part number
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If chkPartName.CheckState <> False Then 'job name
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If chkCustomerName.CheckState <> False Then 'company name
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If chkProgrammer.CheckState <> False Then 'programmer
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If chkOperationNumber.CheckState <> False Then 'operation description
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState <> False Then 'date
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If chkMinMax(1).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
        End If
        If chkMinMax(2).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=x max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
        End If
        If chkMinMax(3).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
        End If
        If chkMinMax(4).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=y max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
        End If
        If chkMinMax(5).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z min" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
        End If
        If chkMinMax(6).CheckState <> False Then
            Setup = Setup & ":ATTRLIST=z max" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
        End If
        If chkRevision.CheckState <> False Then 'revision
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup

    End Sub

    ''' <summary>
    ''' Enter in the thickness default box moves focus to chkSetupThick.
    ''' </summary>
    Private Sub txtSetupThickDefault_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtSetupThickDefault.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Return Then
            chkSetupThick.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds Machine as four blocks in fixed order: machine name, controller type, mill Z home
    ''' and traverse rate. Each reads its current box, so editing the traverse rate also refreshes
    ''' the other three values stored in Machine.
    ''' </summary>
    Private Sub txtTraverse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.TextChanged
        ' Clearing Machine first means the later appends build a fresh string rather than adding
        ' to an earlier one.
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        ' The two character blocks allow 60 input characters. The Z home block allows 3 and the
        ' traverse block allows 10.
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The default is the machine name box's text taken as typed; an empty box gives
        ' ":ATTRDEFAULT=" with nothing after it.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        ' Only the two character blocks carry FORMAT output lines. Their BEF and AFT strings are
        ' written out exactly as shown, with zero left and right places and NON_CONVERT units.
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
        ' Same layout as the machine name block, differing only in name, short title, default
        ' source and the literal before-address text.
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        ' The decimal blocks have no CODETYPE or ATTRUSED lines, so each ends straight after its
        ' default.
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        ' The traverse default comes from the box that raised this event, so Machine always holds
        ' the value just typed.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' The preview is cleared and then extended line by line. Each append reassigns the whole
        ' Text property, so the box is redrawn nine times per event.
        txtMachCode.Text = ""


        ' The traverse block is written out again here rather than taken from Machine, so its
        ' lines have to be kept the same as those in Machine by hand.
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
        ' Like the Machine copy above, this reads txtTraverse directly, so both hold the same rate
        ' after each keystroke.
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
    End Sub
End Class
