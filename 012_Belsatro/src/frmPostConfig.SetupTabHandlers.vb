' Builds preview text for two code boxes and refills a section list from checkbox, text-box and
' option-button changes on the configuration form. The misc checkboxes each replace the whole of
' txtMiscCode with a two-line section header and one assignment. Each setup checkbox and its
' paired text box rebuild one nine-line attribute block in txtSetupCode. Every handler overwrites
' that box, so only the most recent change is shown, and unchecking any setup checkbox empties it
' for all of them. The category option buttons clear lstSectionList and refill it based on which
' axis option is checked when the handler runs.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces txtMiscCode outright rather than appending, so whichever misc checkbox changed last
    ''' decides the box's contents. Checked gives ":SECTION=CALC_FRONT" then ":C: SA(LAX)=-1", and
    ''' unchecked gives the same header with "=1"; the assignment line has no trailing line break.
    ''' </summary>
    Private Sub chkSignXFront_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignXFront.CheckedChanged
        If chkSignXFront.Checked = True Then
            ' The first assignment discards whatever was in the box, including snippets written by
            ' the other misc checkboxes; the second line is appended after the CR/LF.
            txtMiscCode.Text = ":SECTION=CALC_FRONT" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: SA(LAX)=-1"
        Else
            txtMiscCode.Text = ":SECTION=CALC_FRONT" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: SA(LAX)=1"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same replace-then-append pattern under the CALC_INIT_CODES header, mapping checked
    ''' to 1 and unchecked to 0 for S_RPM_CAP_MODAL.
    ''' </summary>
    Private Sub chkOperMaxRPMModal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperMaxRPMModal.CheckedChanged
        If chkOperMaxRPMModal.Checked = True Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: S_RPM_CAP_MODAL=1"
        Else
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: S_RPM_CAP_MODAL=0"
        End If
    End Sub

    ''' <summary>
    ''' Shares the CALC_INIT_CODES header with the handler above but writes FORCE_RPM_MAX_EACH_TOOL.
    ''' Because both replace the box, toggling one hides the other's line instead of combining them
    ''' under one header.
    ''' </summary>
    Private Sub chkForceMaxRPMPerToolChange_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkForceMaxRPMPerToolChange.CheckedChanged
        If chkForceMaxRPMPerToolChange.Checked = True Then
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: FORCE_RPM_MAX_EACH_TOOL=1"
        Else
            txtMiscCode.Text = ":SECTION=CALC_INIT_CODES" & vbCrLf
            txtMiscCode.Text = txtMiscCode.Text & ":C: FORCE_RPM_MAX_EACH_TOOL=0"
        End If
    End Sub

    ''' <summary>
    ''' Checked enables the default-value box and writes the attribute block. Every block line ends
    ''' in CR/LF except the closing ":ATTREND", and only the ATTRLIST label and the ATTRLISTDEF
    ''' value differ between the setup checkboxes in this file.
    ''' </summary>
    Private Sub chkSetupProNum_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.CheckedChanged
        If chkSetupProNum.Checked = True Then
            txtSetupProDefault.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=program number" & vbCrLf
            ' Copies the default box's current text unchanged, with no trimming or checking. For
            ' example, "1000" yields ":ATTRLISTDEF=1000", and an empty box yields ":ATTRLISTDEF="
            ' with nothing after it.
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Unchecking disables the paired box and blanks txtSetupCode, even when the block
            ' shown there was written by a different setup checkbox.
            txtSetupProDefault.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the same block as the checked branch above on every text change, so each keystroke
    ''' refreshes ATTRLISTDEF. It does not read chkSetupProNum, so any change to this box's text
    ''' re-enables the box and rewrites txtSetupCode whatever the checkbox state.
    ''' </summary>
    Private Sub txtSetupProDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupProDefault.TextChanged
        txtSetupProDefault.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=program number" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Follows the same pattern with the "program id" list label and txtProName as the default.
    ''' Typing "OP10" in txtProName while checked produces ":ATTRLISTDEF=OP10" on the sixth line.
    ''' </summary>
    Private Sub chkProName_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.CheckedChanged
        If chkProName.Checked = True Then
            txtProName.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=program id" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Clears the shared preview and locks txtProName. The text already typed in txtProName
            ' stays, and it reappears in the block the next time the checkbox is checked.
            txtProName.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the "program id" block from the current txtProName text on every edit. Like the
    ''' other text handlers, it does not consult the checkbox.
    ''' </summary>
    Private Sub txtProName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProName.TextChanged
        txtProName.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=program id" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Writes the block with the "material" list label and txtSetupMatDefault as the default value,
    ''' enabling that box only while checked.
    ''' </summary>
    Private Sub chkSetupMat_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.CheckedChanged
        If chkSetupMat.Checked = True Then
            txtSetupMatDefault.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=material" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Unchecking material disables its default box and empties txtSetupCode, dropping any
            ' block left there by another setup option.
            txtSetupMatDefault.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps the material block in step with txtSetupMatDefault as it is edited. Each call rebuilds
    ''' the full nine lines from scratch instead of patching the ATTRLISTDEF line.
    ''' </summary>
    Private Sub txtSetupMatDefault_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSetupMatDefault.TextChanged
        txtSetupMatDefault.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=material" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Uses the "programmer" list label with txtProgrammer supplying ATTRLISTDEF. The other eight
    ''' lines are fixed text shared with every setup option here.
    ''' </summary>
    Private Sub chkProgrammer_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.CheckedChanged
        If chkProgrammer.Checked = True Then
            txtProgrammer.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=programmer" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Disables txtProgrammer and blanks the shared setup preview.
            txtProgrammer.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the programmer block whenever txtProgrammer's text changes, and also sets that box
    ''' enabled.
    ''' </summary>
    Private Sub txtProgrammer_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProgrammer.TextChanged
        txtProgrammer.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=programmer" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Pairs the list label "operation description" with the text from txtOperationNumber. The
    ''' label written to the block and the control that supplies the value differ in wording, so
    ''' match them by this handler and not by name.
    ''' </summary>
    Private Sub chkOperationNumber_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.CheckedChanged
        If chkOperationNumber.Checked = True Then
            txtOperationNumber.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=operation description" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Unchecking the operation option disables txtOperationNumber and leaves txtSetupCode
            ' empty.
            txtOperationNumber.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the "operation description" block from txtOperationNumber on each edit, so the
    ''' preview follows the typed value character by character.
    ''' </summary>
    Private Sub txtOperationNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOperationNumber.TextChanged
        txtOperationNumber.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=operation description" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Writes the "maximun rpm" list label exactly as spelled here, with txtMaxrpm as the default.
    ''' The value is inserted as text, so a non-numeric entry passes straight into ATTRLISTDEF.
    ''' </summary>
    Private Sub chkMaxrpm_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMaxrpm.CheckedChanged
        If chkMaxrpm.Checked = True Then
            txtMaxrpm.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=maximun rpm" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Disables txtMaxrpm and clears the shared setup preview.
            txtMaxrpm.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the "maximun rpm" block from txtMaxrpm on every text change, using the same fixed
    ''' surrounding lines as the checked branch.
    ''' </summary>
    Private Sub txtMaxrpm_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxrpm.TextChanged
        txtMaxrpm.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=maximun rpm" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Emits the "part number" attribute block with txtPartNumber's text as its default, and
    ''' enables txtPartNumber for editing.
    ''' </summary>
    Private Sub chkPartNumber_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.CheckedChanged
        If chkPartNumber.Checked = True Then
            txtPartNumber.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=part number" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Disables txtPartNumber and empties txtSetupCode. Any block shown there is lost, not
            ' just the part number one.
            txtPartNumber.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the part number block whenever txtPartNumber changes.
    ''' </summary>
    Private Sub txtPartNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartNumber.TextChanged
        txtPartNumber.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=part number" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Writes the block with the "job name" label while reading the value from txtPartName. As with
    ''' the operation option, the label text and the source box are named differently.
    ''' </summary>
    Private Sub chkPartName_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.CheckedChanged
        If chkPartName.Checked = True Then
            txtPartName.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=job name" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Disables txtPartName and blanks the shared setup preview.
            txtPartName.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the "job name" block from txtPartName on every edit.
    ''' </summary>
    Private Sub txtPartName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartName.TextChanged
        txtPartName.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=job name" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Uses the "company name" list label with the value taken from txtCustomerName, enabling that
    ''' box while checked.
    ''' </summary>
    Private Sub chkCustomerName_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.CheckedChanged
        If chkCustomerName.Checked = True Then
            txtCustomerName.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=company name" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Unchecking disables txtCustomerName and clears txtSetupCode for every setup option.
            txtCustomerName.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the "company name" block as txtCustomerName is edited, replacing any block
    ''' previously shown.
    ''' </summary>
    Private Sub txtCustomerName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCustomerName.TextChanged
        txtCustomerName.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=company name" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Emits the "date" block with txtDate's raw text as ATTRLISTDEF. No date parsing or formatting
    ''' is applied, so whatever format is typed is written as is.
    ''' </summary>
    Private Sub chkDate_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.CheckedChanged
        If chkDate.Checked = True Then
            txtDate.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=date" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Disables txtDate and clears the shared setup preview.
            txtDate.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the "date" block on each change to txtDate.
    ''' </summary>
    Private Sub txtDate_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDate.TextChanged
        txtDate.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=date" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' Writes the "revision" block with txtRevision as its default value. It is the last setup
    ''' option here and follows the same nine-line layout as the rest.
    ''' </summary>
    Private Sub chkRevision_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.CheckedChanged
        If chkRevision.Checked = True Then
            txtRevision.Enabled = True
            txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=revision" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
            txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
        Else
            ' Disables txtRevision and blanks txtSetupCode.
            txtRevision.Enabled = False
            txtSetupCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps the "revision" block in step with txtRevision's text.
    ''' </summary>
    Private Sub txtRevision_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtRevision.TextChanged
        txtRevision.Enabled = True
        txtSetupCode.Text = ":ATTRNAME=setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTYPE=LIST" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRSEL=N" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRTITLE=Setup" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLIST=revision" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRUSED=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTRDEFAULT=1" & vbCrLf
        txtSetupCode.Text = txtSetupCode.Text & ":ATTREND"
    End Sub

    ''' <summary>
    ''' The list is cleared before Checked is tested, so this handler also empties the list when the
    ''' option is being unchecked. The list ends up filled only if the newly checked option's
    ''' handler runs after this one. The axis options are read only at this moment, and changing the
    ''' axis later does not refresh the list here.
    ''' </summary>
    Private Sub optProgramStart_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optProgramStart.CheckedChanged
        lstSectionList.Items.Clear()
        If optProgramStart.Checked = True Then
            ' Each axis test is a separate If rather than ElseIf. The checked axis option decides
            ' the entries: two-axis adds 3, four-axis 8, six-axis 9 and eight-axis 10.
            If opt2Axis.Checked = True Then
                lstSectionList.Items.Add("Start Of Tape")
                lstSectionList.Items.Add("Blank Line")
                lstSectionList.Items.Add("Oper Name")
            End If
            ' Four-axis adds one Start Of Tape entry per side (Rear1, Front1) and uses the plain
            ' sync-code entries rather than the Multi ones.
            If opt4Axis.Checked = True Then
                lstSectionList.Items.Add("Start Of Tape Rear1")
                lstSectionList.Items.Add("Start Of Tape Front1")
                lstSectionList.Items.Add("Add Rear Sync Code")
                lstSectionList.Items.Add("Add Front Sync Code")
                lstSectionList.Items.Add("Rear Error")
                lstSectionList.Items.Add("Front Error")
                lstSectionList.Items.Add("Blank Line")
                lstSectionList.Items.Add("Oper Name")
            End If
            ' Six-axis lists Rear1, Front1 and Rear2 start entries but no Front2, and switches to
            ' the Multi sync-code entries.
            If opt6Axis.Checked = True Then
                lstSectionList.Items.Add("Start Of Tape Rear1")
                lstSectionList.Items.Add("Start Of Tape Front1")
                lstSectionList.Items.Add("Start Of Tape Rear2")
                lstSectionList.Items.Add("Add Rear Sync Code Multi")
                lstSectionList.Items.Add("Add Front Sync Code Multi")
                lstSectionList.Items.Add("Rear Error")
                lstSectionList.Items.Add("Front Error")
                lstSectionList.Items.Add("Blank Line")
                lstSectionList.Items.Add("Oper Name")
            End If
            ' Eight-axis completes the set with Front2. Every axis case ends with "Blank Line" and
            ' "Oper Name".
            If opt8Axis.Checked = True Then
                lstSectionList.Items.Add("Start Of Tape Rear1")
                lstSectionList.Items.Add("Start Of Tape Front1")
                lstSectionList.Items.Add("Start Of Tape Rear2")
                lstSectionList.Items.Add("Start Of Tape Front2")
                lstSectionList.Items.Add("Add Rear Sync Code Multi")
                lstSectionList.Items.Add("Add Front Sync Code Multi")
                lstSectionList.Items.Add("Rear Error")
                lstSectionList.Items.Add("Front Error")
                lstSectionList.Items.Add("Blank Line")
                lstSectionList.Items.Add("Oper Name")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the list and, while checked, fills it with tool-change section names for the current
    ''' axis option: 4 entries for two-axis and four-axis, 6 for six-axis and 8 for eight-axis.
    ''' </summary>
    Private Sub optTurnTool_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTurnTool.CheckedChanged
        lstSectionList.Items.Clear()
        If optTurnTool.Checked = True Then
            ' Only the two-axis case includes the Preload variants; the multi-axis cases list
            ' plain Init and Sub entries per side instead.
            If opt2Axis.Checked = True Then
                lstSectionList.Items.Add("Init Tool Change Lathe")
                lstSectionList.Items.Add("Init Preload Tool Change Lathe")
                lstSectionList.Items.Add("Sub Tool Change Lathe")
                lstSectionList.Items.Add("Sub Preload Tool Change Lathe")
            End If
            If opt4Axis.Checked = True Then
                lstSectionList.Items.Add("Init Tool Change Lathe Rear1")
                lstSectionList.Items.Add("Init Tool Change Lathe Front1")
                lstSectionList.Items.Add("Sub Tool Change Lathe Rear1")
                lstSectionList.Items.Add("Sub Tool Change Lathe Front1")
            End If
            ' Six-axis adds Rear2 to both the Init and Sub groups but no Front2, mirroring the
            ' start-of-tape lists above.
            If opt6Axis.Checked = True Then
                lstSectionList.Items.Add("Init Tool Change Lathe Rear1")
                lstSectionList.Items.Add("Init Tool Change Lathe Front1")
                lstSectionList.Items.Add("Init Tool Change Lathe Rear2")
                lstSectionList.Items.Add("Sub Tool Change Lathe Rear1")
                lstSectionList.Items.Add("Sub Tool Change Lathe Front1")
                lstSectionList.Items.Add("Sub Tool Change Lathe Rear2")
            End If
            ' Eight-axis lists Init entries for Rear1, Front1, Rear2 and Front2, then the Sub
            ' entries in the same side order.
            If opt8Axis.Checked = True Then
                lstSectionList.Items.Add("Init Tool Change Lathe Rear1")
                lstSectionList.Items.Add("Init Tool Change Lathe Front1")
                lstSectionList.Items.Add("Init Tool Change Lathe Rear2")
                lstSectionList.Items.Add("Init Tool Change Lathe Front2")
                lstSectionList.Items.Add("Sub Tool Change Lathe Rear1")
                lstSectionList.Items.Add("Sub Tool Change Lathe Front1")
                lstSectionList.Items.Add("Sub Tool Change Lathe Rear2")
                lstSectionList.Items.Add("Sub Tool Change Lathe Front2")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other two categories, this one ignores the axis options and always adds the same
    ''' 14 entries when checked. When unchecked, it only clears the list.
    ''' </summary>
    Private Sub optTurnMisc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTurnMisc.CheckedChanged
        lstSectionList.Items.Clear()
        If optTurnMisc.Checked = True Then
            lstSectionList.Items.Add("Bar Feeder")
            lstSectionList.Items.Add("Bar Puller")
            lstSectionList.Items.Add("Tail Stock In")
            lstSectionList.Items.Add("Tail Stock Out")
            lstSectionList.Items.Add("Cancel Tool")
            lstSectionList.Items.Add("Absolute Preset")
            lstSectionList.Items.Add("Cancel Lathe")
            lstSectionList.Items.Add("Return From Lathe")
            lstSectionList.Items.Add("Change CCS")
            lstSectionList.Items.Add("Change Direct RPM")
            lstSectionList.Items.Add("Shift Offset Primary")
            lstSectionList.Items.Add("Shift Offset Secondary")
            lstSectionList.Items.Add("Output Dwell")
            lstSectionList.Items.Add("Change Speed")
        End If
    End Sub

End Class
