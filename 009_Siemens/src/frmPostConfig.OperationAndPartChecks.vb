' Keeps the generated configuration text on frmPostConfig in step with the check boxes for
' operation number, job name, part number and the program and optional stops. Each state-change or
' focus-entry handler first adjusts the paired text box and command button. It then rebuilds the
' whole setup attribute block from the current state of every setup check box and writes it to
' txtSetupCode, so the block reflects the latest state no matter which handler ran. The
' stop-related handlers set the M00 and M01 label texts and rebuild the text shown in
' txtAttachCode. Key handlers move focus: Return steps to a fixed next control, and Up or Down
' jumps into the paired text box.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region
    ''' <summary>
    ''' Because this runs on focus entry, it refreshes txtSetupCode even when the user only tabs
    ''' onto the box. It shares the rebuild below with the job name and part number handlers, and a
    ''' change to the block format must be made in all three copies for their output to stay
    ''' identical.
    ''' </summary>
    Private Sub chkOperationNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.Enter

        ' This runs when focus enters the check box, not when its state changes. A visit while it
        ' is ticked puts 1 into an empty operation text and keeps a typed one, and every visit
        ' while it is clear empties the text.
        If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            ' cmdCode(120) follows the tick state, so it is never left enabled for an operation
            ' text that has just been emptied.
            cmdCode(120).Enabled = True
            If txtOperationNumber.Text = "" Then txtOperationNumber.Text = "1"
        Else
            cmdCode(120).Enabled = False
            ' The text is cleared before the rebuild, and the operation description entry is then
            ' skipped, so no stale value reaches the block.
            txtOperationNumber.Text = ""
        End If
        ' Setup is rebuilt from nothing on every call rather than edited, so it holds only the
        ' entries of boxes ticked now. With no box ticked it is the five header lines followed by
        ' the three footer lines.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Entries come in a fixed order that does not depend on which handler runs: program
        ' number, program id, material, chord length, the z, x, w and u presets, maximum rpm, part
        ' number, job name, company name, programmer, operation description, date, starting sync
        ' number, revision. Each is an ATTRLIST name line followed by an ATTRLISTDEF line that
        ' holds the paired text verbatim, even when it is empty.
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
        If chkZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
        End If
        If chkXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
        End If
        If chkWPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
        End If
        If chkUPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
        End If
        If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
        ' txtOperationNumber is read after it was set above, so a ticked box whose text was empty
        ' gives ATTRLISTDEF=1 here.
        If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If chkStartSync.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
        End If
        If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        ' The footer lines are appended whatever number of entries was added, and ATTREND closes
        ' the block.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The whole text box content is replaced, so any hand edit in txtSetupCode is lost
        ' whenever this handler or one of its siblings runs.
        txtSetupCode.Text = Setup
    End Sub
    Private Sub chkOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkOperationNumber.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only the Up and Down arrows move focus into the paired text box; other keys are left to the
        ' check box.
        If (KeyCode = System.Windows.Forms.Keys.Up) Or (KeyCode = System.Windows.Forms.Keys.Down) Then
            txtOperationNumber.Focus()
        End If
    End Sub
    ''' <summary>
    ''' KeyAscii is compared with Keys.Return, whose value 13 equals the carriage-return character
    ''' code, so pressing Enter on this box sends focus to the maximum rpm check box.
    ''' </summary>
    Private Sub chkOperationNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperationNumber.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkMaxrpm.Focus()
        End If
        ' KeyAscii is never altered in this handler, so the character is written back unchanged
        ' and Handled becomes True only for a null character.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' One handler serves the whole chkOperCW control array, and GetIndex tells which member fired.
    ''' Index 1 works with the program stop pair and index 2 with the optional stop pair. Any other
    ''' index skips the label updates and goes straight to rebuilding the attach text.
    ''' </summary>
    Private Sub chkOperCW_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperCW.CheckStateChanged
        Dim Index As Short = chkOperCW.GetIndex(eventSender)

        ' The M00 label shows while either chkOperCW(1) or chkProStop is ticked and clears only
        ' when both are clear. Unticking one of them therefore leaves M00 in place while the other
        ' stays ticked.
        If Index = 1 Then
            If chkOperCW(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                lblProStop.Text = "M00"
            Else
                If chkProStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                    lblProStop.Text = "M00"
                Else
                    lblProStop.Text = ""
                End If
            End If
        End If
        ' The same two-source rule applies to M01, using chkOperCW(2) and chkOptStop.
        If Index = 2 Then
            If chkOperCW(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                lblOptStop.Text = "M01"
            Else
                If chkOptStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                    lblOptStop.Text = "M01"
                Else
                    lblOptStop.Text = ""
                End If
            End If
        End If
        ' The CheckState values are Or-ed as integers (Unchecked 0, Checked 1, Indeterminate 2),
        ' and any nonzero result counts as True. A ticked chkOperCW member takes precedence here:
        ' the short OPERID block is produced instead of the attachable list, even when chkProStop
        ' or chkOptStop is ticked.
        If (chkOperCW(1).CheckState Or chkOperCW(2).CheckState) Then
            AttachCW = ""
            AttachCW = "*----------------------------------------------------------" & vbCrLf
            AttachCW = AttachCW & ":OPERID=Post Program Stop" & vbCrLf
            AttachCW = AttachCW & ":OPERLIST=tape output" & vbCrLf
            AttachCW = AttachCW & ":OPEREND" & vbCrLf
        Else
            ' This branch is reached only when both chkOperCW members are clear. The attachable
            ' list carries one entry per ticked stop box, each with default 1. For example,
            ' ticking only chkOptStop gives the header, optional stop, ATTRLISTDEF=1 and the
            ' footer.
            If chkProStop.CheckState Or chkOptStop.CheckState Then
                AttachCW = ""
                AttachCW = "*-----------------------------------" & vbCrLf
                AttachCW = AttachCW & ":ATTRNAME=attachable" & vbCrLf
                AttachCW = AttachCW & ":ATTRTYPE=LIST" & vbCrLf
                AttachCW = AttachCW & ":ATTRSEL=N" & vbCrLf
                AttachCW = AttachCW & ":ATTRTITLE=Attachable" & vbCrLf
                If chkProStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                    AttachCW = AttachCW & ":ATTRLIST=program stop" & vbCrLf
                    AttachCW = AttachCW & ":ATTRLISTDEF=1" & vbCrLf
                End If
                If chkOptStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                    AttachCW = AttachCW & ":ATTRLIST=optional stop" & vbCrLf
                    AttachCW = AttachCW & ":ATTRLISTDEF=1" & vbCrLf
                End If
                AttachCW = AttachCW & ":ATTRUSED=1" & vbCrLf
                AttachCW = AttachCW & ":ATTRDEFAULT=1" & vbCrLf
                AttachCW = AttachCW & ":ATTREND" & vbCrLf
            Else
                ' With none of the four stop boxes ticked, the attach text box is emptied.
                AttachCW = ""
            End If
        End If
        ' This handler builds into AttachCW, while the optional stop handler builds into Attach.
        ' Both write the same txtAttachCode, so the box shows the result of whichever handler ran
        ' last.
        txtAttachCode.Text = AttachCW
    End Sub
    ''' <summary>
    ''' Return moves focus along the stop controls, from chkOperCW(1) to chkOptStop and from
    ''' chkOperCW(2) to chkProStop. Other members keep focus.
    ''' </summary>
    Private Sub chkOperCW_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperCW.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkOperCW.GetIndex(eventSender)

        If Index = 1 Then
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                chkOptStop.Focus()
            End If
        End If
        If Index = 2 Then
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                chkProStop.Focus()
            End If
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the chkOperCW handler for the optional stop, but with the opposite precedence: a
    ''' ticked chkProStop or chkOptStop yields the attachable list, and the OPERID block appears
    ''' only when both are clear. For example, with chkOperCW(1) and chkProStop ticked, toggling
    ''' chkOptStop shows the attachable list, while toggling chkOperCW(2) shows the OPERID block.
    ''' </summary>
    Private Sub chkOptStop_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOptStop.CheckStateChanged
        ' lblOptStop keeps M01 while chkOperCW(2) is still ticked, which matches the rule in the
        ' chkOperCW handler.
        If chkOptStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            lblOptStop.Text = "M01"
        Else
            If chkOperCW(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                lblOptStop.Text = "M01"
            Else
                lblOptStop.Text = ""
            End If
        End If
        If chkProStop.CheckState Or chkOptStop.CheckState Then
            Attach = ""
            Attach = "*-----------------------------------" & vbCrLf
            Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
            Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
            Attach = Attach & ":ATTRSEL=N" & vbCrLf
            Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
            ' The program stop entry depends on the state of chkProStop, not on which box fired,
            ' so both stop entries are rebuilt on every call.
            If chkProStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                Attach = Attach & ":ATTRLIST=program stop" & vbCrLf
                Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
            End If
            If chkOptStop.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
                Attach = Attach & ":ATTRLIST=optional stop" & vbCrLf
                Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
            End If
            Attach = Attach & ":ATTRUSED=1" & vbCrLf
            Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
            Attach = Attach & ":ATTREND" & vbCrLf
        Else
            ' Falls back to the OPERID block only when neither stop box is ticked.
            If (chkOperCW(1).CheckState Or chkOperCW(2).CheckState) Then
                Attach = ""
                Attach = "*----------------------------------------------------------" & vbCrLf
                Attach = Attach & ":OPERID=Post Program Stop" & vbCrLf
                Attach = Attach & ":OPERLIST=tape output" & vbCrLf
                Attach = Attach & ":OPEREND" & vbCrLf
            Else
                Attach = ""
            End If
        End If
        txtAttachCode.Text = Attach
    End Sub
    Private Sub chkOptStop_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOptStop.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Enter on the optional stop box moves focus to chkOperCW(2), the member that shares
            ' its M01 label.
            chkOperCW(2).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Unlike the Enter handler, a state change always writes 1 into the job name text and
    ''' overwrites any typed value, and unticking empties it. cmdCode(117) is enabled only while the
    ''' box is ticked. The text is set before the rebuild, so the job name entry carries the new
    ''' value.
    ''' </summary>
    Private Sub chkPartName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.CheckStateChanged
        If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            cmdCode(117).Enabled = True
            txtPartName.Text = "1"
        Else
            cmdCode(117).Enabled = False
            txtPartName.Text = ""
        End If
        ' This is the same rebuild as in the operation number handler. The job name entry below
        ' reads txtPartName just after it was reset, so ticking the box yields ATTRLISTDEF=1 for
        ' job name.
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
        If chkZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
        End If
        If chkXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
        End If
        If chkWPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
        End If
        If chkUPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
        End If
        If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
        If chkStartSync.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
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
    ''' Same as the state-change handler but fired on focus entry. A visit while ticked puts 1 into
    ''' an empty job name text and keeps any edit.
    ''' </summary>
    Private Sub chkPartName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.Enter
        If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            cmdCode(117).Enabled = True
            If txtPartName.Text = "" Then txtPartName.Text = "1"
        Else
            ' Entering while the box is clear disables cmdCode(117) and drops any job name text,
            ' so the job name entry is absent from the rebuilt block.
            cmdCode(117).Enabled = False
            txtPartName.Text = ""
        End If
        ' This rebuild is identical to the one in the state-change handler. Running it on entry
        ' also picks up edits made in other text boxes since the last rebuild, such as a changed
        ' txtMaxrpm value.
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
        If chkZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
        End If
        If chkXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
        End If
        If chkWPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
        End If
        If chkUPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
        End If
        If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
        If chkStartSync.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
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
    Private Sub chkPartName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' Only the Up and Down arrows move focus into the job name text box.
        If (KeyCode = System.Windows.Forms.Keys.Up) Or (KeyCode = System.Windows.Forms.Keys.Down) Then
            txtPartName.Focus()
        End If
    End Sub
    Private Sub chkPartName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartName.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Enter on the job name box passes focus to the company name check box, the next entry
            ' in the setup order.
            chkCustomerName.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Ticking part number always resets txtPartNumber to 1 and enables cmdCode(116), and unticking
    ''' empties the text and disables the button. Because this happens before the rebuild, a newly
    ''' ticked box yields the part number entry with ATTRLISTDEF=1, placed between maximum rpm and
    ''' job name.
    ''' </summary>
    Private Sub chkPartNumber_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.CheckStateChanged
        If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            cmdCode(116).Enabled = True
            txtPartNumber.Text = "1"
        Else
            cmdCode(116).Enabled = False
            txtPartNumber.Text = ""
        End If
        ' With only chkPartNumber ticked, txtSetupCode ends up as ten lines, each ended by vbCrLf:
        ' the separator line, ATTRNAME=setup, ATTRTYPE=LIST, ATTRSEL=N, ATTRTITLE=Setup,
        ' ATTRLIST=part number, ATTRLISTDEF=1, ATTRUSED=1, ATTRDEFAULT=1 and ATTREND.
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
        If chkZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
        End If
        If chkXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
        End If
        If chkWPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
        End If
        If chkUPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
        End If
        If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
        If chkStartSync.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
        End If
        If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' All three setup rebuilds leave the same text for the same control state, so which one
        ' ran last affects only when the block was refreshed, not its content.
        txtSetupCode.Text = Setup
    End Sub
End Class
