' Builds the configuration text behind a machine post-processor settings form from what the user
' picks in its controls. The X- and Y-axis option groups each rewrite txtHeaderCode as three
' milling-mode lines and lock out the other axis group and the 5-axis options while a rotary mode
' is chosen. Entering the tab control sizes it to the form and sets focus and the edit menu and
' toolbar state for the current page. The arc-rounding box rewrites txtMiscCode, and the
' controller box rebuilds the shared Machine string of attribute blocks, of which txtMachCode
' shows only the controller block.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds txtHeaderCode from scratch whenever focus enters any X-axis option. The header is
    ''' not built from the button that was entered; it comes from whichever optXAxis member is
    ''' checked at that moment. If none of indexes 1 to 3 is checked, the header is left empty and
    ''' no enabled or visible state is changed.
    ''' </summary>
    Private Sub optXAxis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optXAxis.Enter
        Dim i As Short = optXAxis.GetIndex(eventSender)

        ' Clearing first means the three appended lines below replace, rather than add to,
        ' whatever header any other handler wrote earlier.
        txtHeaderCode.Text = ""
        ' Index 1 is the plain mode: all three axis flags are FALSE, the Y-axis and 5-axis options
        ' are enabled again, and every rotation and tilt field, leading and trailing, is hidden.
        If optXAxis(1).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" + vbCrLf
            ' Re-enabling these undoes the lock that indexes 2 and 3 put on the Y-axis and 5-axis
            ' groups, so the user can leave X-axis rotary mode and pick another.
            optYAxis(1).Enabled = True
            optYAxis(2).Enabled = True
            optYAxis(3).Enabled = True
            opt5Axis(1).Enabled = True
            opt5Axis(2).Enabled = True
            lblRotation.Visible = False
            txtRotate(1).Visible = False
            lblTilt.Visible = False
            txtTilt(1).Visible = False
            lblRotateTrailing.Visible = False
            txtRotate(2).Visible = False
            lblTiltTrailing.Visible = False
            txtTilt(2).Visible = False
        End If
        ' Index 2 gives ":5AXIS_MILLING=FALSE", ":4AXIS_X_MILLING=TRUE", ":4AXIS_Y_MILLING=FALSE",
        ' each ended by vbCrLf. It disables every Y-axis and 5-axis option so only one rotary mode
        ' can be chosen at a time.
        If optXAxis(2).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=TRUE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" + vbCrLf
            optYAxis(1).Enabled = False
            optYAxis(2).Enabled = False
            optYAxis(3).Enabled = False
            opt5Axis(1).Enabled = False
            opt5Axis(2).Enabled = False
            ' In rotary mode only the rotation inputs (txtRotate 1 and 2 with their labels) are
            ' shown; the tilt inputs stay hidden in every X-axis branch.
            lblRotation.Visible = True
            txtRotate(1).Visible = True
            lblTilt.Visible = False
            txtTilt(1).Visible = False
            lblRotateTrailing.Visible = True
            txtRotate(2).Visible = True
            lblTiltTrailing.Visible = False
            txtTilt(2).Visible = False
        End If
        ' Index 3 matches index 2 in every control change; only the X flag differs, reading CENTER
        ' instead of TRUE.
        If optXAxis(3).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=CENTER" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" + vbCrLf
            optYAxis(1).Enabled = False
            optYAxis(2).Enabled = False
            optYAxis(3).Enabled = False
            opt5Axis(1).Enabled = False
            opt5Axis(2).Enabled = False
            lblRotation.Visible = True
            txtRotate(1).Visible = True
            lblTilt.Visible = False
            txtTilt(1).Visible = False
            lblRotateTrailing.Visible = True
            txtRotate(2).Visible = True
            lblTiltTrailing.Visible = False
            txtTilt(2).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and the one being set, so the Checked
    ''' test on the sender makes the rebuild run once per change, on the newly checked button.
    ''' Reading Checked from an Object sender is late bound, which works here because Option Strict
    ''' is Off.
    ''' </summary>
    Private Sub optYAxis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optYAxis.CheckedChanged
        If eventSender.Checked Then
            Dim Index As Short = optYAxis.GetIndex(eventSender)
            ' The header is rebuilt from whichever of optYAxis 1 to 3 is checked, and the index of
            ' the sender is not used to choose the branch.
            txtHeaderCode.Text = ""
            ' Index 1 sets all three flags FALSE and re-enables the X-axis and 5-axis options,
            ' mirroring the X-axis handler with the roles of the two groups swapped.
            If optYAxis(1).Checked = True Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" + vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" + vbCrLf
                optXAxis(1).Enabled = True
                optXAxis(2).Enabled = True
                optXAxis(3).Enabled = True
                opt5Axis(1).Enabled = True
                opt5Axis(2).Enabled = True
                lblRotation.Visible = False
                txtRotate(1).Visible = False
                lblTilt.Visible = False
                txtTilt(1).Visible = False
                lblRotateTrailing.Visible = False
                txtRotate(2).Visible = False
                lblTiltTrailing.Visible = False
                txtTilt(2).Visible = False
            End If
            ' Index 2 writes ":4AXIS_Y_MILLING=TRUE" with the other two flags FALSE, locks the
            ' X-axis and 5-axis groups, and shows the leading and trailing rotation inputs.
            If optYAxis(2).Checked = True Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" + vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=TRUE" + vbCrLf
                optXAxis(1).Enabled = False
                optXAxis(2).Enabled = False
                optXAxis(3).Enabled = False
                opt5Axis(1).Enabled = False
                opt5Axis(2).Enabled = False
                lblRotation.Visible = True
                txtRotate(1).Visible = True
                lblTilt.Visible = False
                txtTilt(1).Visible = False
                lblRotateTrailing.Visible = True
                txtRotate(2).Visible = True
                lblTiltTrailing.Visible = False
                txtTilt(2).Visible = False
            End If
            ' Index 3 differs from index 2 only in the Y flag, which reads CENTER.
            If optYAxis(3).Checked = True Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" + vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=CENTER" + vbCrLf
                optXAxis(1).Enabled = False
                optXAxis(2).Enabled = False
                optXAxis(3).Enabled = False
                opt5Axis(1).Enabled = False
                opt5Axis(2).Enabled = False
                lblRotation.Visible = True
                txtRotate(1).Visible = True
                lblTilt.Visible = False
                txtTilt(1).Visible = False
                lblRotateTrailing.Visible = True
                txtRotate(2).Visible = True
                lblTiltTrailing.Visible = False
                txtTilt(2).Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Does the same header rebuild as the CheckedChanged handler, but on focus entry and without a
    ''' Checked guard. It sets only the leading rotation and tilt controls, so lblRotateTrailing,
    ''' txtRotate(2), lblTiltTrailing and txtTilt(2) keep whatever visibility they already had.
    ''' </summary>
    Private Sub optYAxis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optYAxis.Enter
        Dim i As Short = optYAxis.GetIndex(eventSender)

        txtHeaderCode.Text = ""
        ' With index 1 checked, the header gets three FALSE flags, the other groups are enabled,
        ' and only the leading rotation and tilt fields are hidden.
        If optYAxis(1).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" + vbCrLf
            optXAxis(1).Enabled = True
            optXAxis(2).Enabled = True
            optXAxis(3).Enabled = True
            opt5Axis(1).Enabled = True
            opt5Axis(2).Enabled = True
            lblRotation.Visible = False
            txtRotate(1).Visible = False
            lblTilt.Visible = False
            txtTilt(1).Visible = False
        End If
        ' With index 2 checked, ":4AXIS_Y_MILLING=TRUE" is written, the X-axis and 5-axis groups
        ' are disabled, and txtRotate(1) with its label is shown.
        If optYAxis(2).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=TRUE" + vbCrLf
            optXAxis(1).Enabled = False
            optXAxis(2).Enabled = False
            optXAxis(3).Enabled = False
            opt5Axis(1).Enabled = False
            opt5Axis(2).Enabled = False
            lblRotation.Visible = True
            txtRotate(1).Visible = True
            lblTilt.Visible = False
            txtTilt(1).Visible = False
        End If
        ' Index 3 is the CENTER variant of index 2, with the same control changes.
        If optYAxis(3).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" + vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=CENTER" + vbCrLf
            optXAxis(1).Enabled = False
            optXAxis(2).Enabled = False
            optXAxis(3).Enabled = False
            opt5Axis(1).Enabled = False
            opt5Axis(2).Enabled = False
            lblRotation.Visible = True
            txtRotate(1).Visible = True
            lblTilt.Visible = False
            txtTilt(1).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The Static local is set from SelectedIndex once, on the first call, and then kept between
    ''' calls; each later call overwrites it with the page now selected.
    ''' </summary>
    Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
        Static Tab As Short = SSTab1.SelectedIndex
        Tab = SSTab1.SelectedIndex
    End Sub

    ''' <summary>
    ''' On entry the tab control is stretched to the form's current size, then each page index gets
    ''' its own focus target and edit-command state. Each If is tested on its own, but SelectedIndex
    ''' matches at most one of them. For an index outside 0 to 9, including -1, only the resize
    ''' happens.
    ''' </summary>
    Private Sub SSTab1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.Enter
        SSTab1.Height = Me.Height
        SSTab1.Width = Me.Width
        ' Pages 0 to 8 all disable Undo, Cut, Copy and Paste, both in the menu and in toolbar
        ' items 7, 8, 9 and 11. Those fixed positions must stay in step with the toolbar's item
        ' order.
        If SSTab1.SelectedIndex = 0 Then
            txtMachineName.Focus()
            ' Putting the caret at position 0 leaves it at the start of the machine name when the
            ' page opens.
            txtMachineName.SelectionStart = 0
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        If SSTab1.SelectedIndex = 1 Then
            chkNumFormat(1).Focus()
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        ' Page 2 puts focus on the checked sequence option, so arrow keys move within that group
        ' from the current choice. If none of the six is checked, focus does not move. If several
        ' were checked, the last one tested would win.
        If SSTab1.SelectedIndex = 2 Then
            If optSeq(1).Checked = True Then
                optSeq(1).Focus()
            End If
            If optSeq(2).Checked = True Then
                optSeq(2).Focus()
            End If
            If optSeq(3).Checked = True Then
                optSeq(3).Focus()
            End If
            If optSeq(4).Checked = True Then
                optSeq(4).Focus()
            End If
            If optSeq(5).Checked = True Then
                optSeq(5).Focus()
            End If
            If optSeq(6).Checked = True Then
                optSeq(6).Focus()
            End If
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
            ' The mill-tool label and combo are shown only when the shared Product value equals
            ' this one fixed name; any other value, empty included, hides both.
            If Product = "ProCAM" Then
                lblMillTools.Visible = True
                cboMillTools.Visible = True
            Else
                lblMillTools.Visible = False
                cboMillTools.Visible = False
            End If
        End If
        If SSTab1.SelectedIndex = 3 Then
            chkPocket(1).Focus()
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        If SSTab1.SelectedIndex = 4 Then
            chkSlice(1).Focus()
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        If SSTab1.SelectedIndex = 5 Then
            chkDrill(1).Focus()
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        If SSTab1.SelectedIndex = 6 Then
            chkBackBore(1).Focus()
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        If SSTab1.SelectedIndex = 7 Then
            chkSetupProNum.Focus()
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        If SSTab1.SelectedIndex = 8 Then
            chkProStop.Focus()
            mnuUndo.Enabled = False
            mnuCut.Enabled = False
            mnuCopy.Enabled = False
            mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
        End If
        ' Page 9 is the only page that turns the edit menu items back on. It does not touch
        ' toolbar items 7, 8, 9 and 11, so they stay in whatever state an earlier page left them.
        If SSTab1.SelectedIndex = 9 Then
            mnuUndo.Enabled = True
            mnuCut.Enabled = True
            mnuCopy.Enabled = True
            mnuPaste.Enabled = True
        End If
    End Sub

    Private Sub SSTab1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSTab1.MouseUp
        ' Integer division reduces the MouseButtons flags to the VB6 button codes. For example
        ' Left is &H100000 and gives 1, Right is &H200000 and gives 2, and Middle is &H400000 and
        ' gives 4.
        Dim Button As Short = eventArgs.Button \ &H100000
        ' The same scaling maps the modifier flags to VB6 shift codes: Shift &H10000 gives 1,
        ' Control &H20000 gives 2, and Alt &H40000 gives 4. Held together, they add up, so Shift
        ' plus Control gives 3.
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' The pixel position is converted to twips with the VB6 compatibility helpers, giving the
        ' coordinate units that VB6 mouse handlers received.
        Dim X As Single = Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsY(eventArgs.Y)
        'Detect if we are in online help mode
        If Me.Cursor Is System.Windows.Forms.Cursors.Help Then
            'if left button then exit online help mode
            If Button = 1 Then
                ' Only a left-button release while the Help cursor is showing restores the default
                ' cursor. Any other button, or any other cursor, leaves the cursor unchanged.
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
        End If

    End Sub

    Private Sub tmrCheckKey_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrCheckKey.Tick
    End Sub

    ''' <summary>
    ''' Each edit replaces txtMiscCode with one line. For example, typing 0.5 gives ":C:
    ''' ARC_ROUNDING_POINT=0.5" followed by vbCrLf. Anything else in txtMiscCode is overwritten, not
    ''' appended to.
    ''' </summary>
    Private Sub txtArcRound_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.TextChanged
        Dim strArcRound As String
        strArcRound = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
        txtMiscCode.Text = strArcRound
    End Sub

    ''' <summary>
    ''' Focus entry writes the same line as the TextChanged handler, so txtMiscCode shows the
    ''' arc-rounding value even before the user edits it.
    ''' </summary>
    Private Sub txtArcRound_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.Enter
        Dim strArcRound As String
        strArcRound = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
        txtMiscCode.Text = strArcRound
    End Sub

    Private Sub txtArcRound_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtArcRound.KeyPress
        ' The key character is turned into a VB6-style KeyAscii code, so the Enter key is compared
        ' as 13 against Keys.Return.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter moves focus on to chkSmallArc. The key is not suppressed, because KeyAscii keeps
        ' its value of 13.
        If KeyAscii = Keys.Return Then
            chkSmallArc.Focus()
        End If
        ' The code is written back to KeyChar, and setting Handled on a code of 0 follows the VB6
        ' rule that KeyAscii = 0 discards the keystroke.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' On entry the attach-code box becomes read-only, so the user can select and scroll its
    ''' generated text but cannot type into it.
    ''' </summary>
    Private Sub txtAttachCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Enter
        txtAttachCode.ReadOnly = True
    End Sub

    ''' <summary>
    ''' On leaving, the box is set to Enabled; its ReadOnly state from entry stays as it is.
    ''' </summary>
    Private Sub txtAttachCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Leave
        txtAttachCode.Enabled = True
    End Sub

    ''' <summary>
    ''' Follows the same entry pattern as the attach-code box: once focused, the bore-code text
    ''' cannot be typed over.
    ''' </summary>
    Private Sub txtBoreCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBoreCode.Enter
        txtBoreCode.ReadOnly = True
    End Sub

    ''' <summary>
    ''' As with the attach-code box, leaving sets Enabled, and ReadOnly stays set.
    ''' </summary>
    Private Sub txtBoreCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBoreCode.Leave
        txtBoreCode.Enabled = True
    End Sub

    ''' <summary>
    ''' Focus in txtCode disables the menu and toolbar edit commands, in the same way the tab pages
    ''' 0 to 8 do.
    ''' </summary>
    Private Sub txtCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCode.Enter
        mnuUndo.Enabled = False
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False
        tbrToolBar.Items.Item(7).Enabled = False
        tbrToolBar.Items.Item(8).Enabled = False
        tbrToolBar.Items.Item(9).Enabled = False
        tbrToolBar.Items.Item(11).Enabled = False
    End Sub

    ''' <summary>
    ''' Each change to the controller text rebuilds Machine as four attribute blocks, in this order:
    ''' machine name, controller type, Z home and traverse rate. Each block opens with a dashed
    ''' separator line and closes with ":ATTREND". The other three values are read from
    ''' txtMachineName, txtMillHome and txtTraverse as they stand when this handler runs.
    ''' </summary>
    Private Sub txtController_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.TextChanged

        ' Starting from an empty string means Machine is fully replaced on every call, so repeated
        ' edits never stack duplicate blocks.
        Machine = ""
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=MACHINE NAME" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Machine Name" + vbCrLf
        ' The raw box text goes straight into the default line. For example, a machine name of
        ' "MILL1" gives ":ATTRDEFAULT=MILL1", and an empty box gives ":ATTRDEFAULT=" with nothing
        ' after the equals sign.
        Machine = Machine + ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        ' The machine name and controller blocks both carry formatting keys (word address before
        ' and after, zero left and right places, NON_CONVERT units). The Z home and traverse
        ' blocks further down have none of these keys.
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Controller Type" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf

        ' txtMachCode shows only the controller block, rebuilt from an empty text, so it is a
        ' subset of Machine and not a copy of it.
        txtMachCode.Text = ""
        txtMachCode.Text = txtMachCode.Text + "*-----------------------------------" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRNAME=CONTROLLER_TYPE" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRVTYPE=CHARACTER" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRSEL=N" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRINLEN=60" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRSHORT=Controller Type" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":CODETYPE=FORMAT" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":LEFT_PLACES=0" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":RIGHT_PLACES=0" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":UNITFLAG=NON_CONVERT" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRUSED=1" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTREND" + vbCrLf

        ' The Z home and traverse blocks are appended after the text box has been filled, so they
        ' appear only in Machine and never in txtMachCode.
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=MILL Z HOME" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=DECIMAL" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        ' The two numeric attributes declare different input lengths: 3 for Z home and 10 for the
        ' traverse rate.
        Machine = Machine + ":ATTRINLEN=3" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Z Home" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=TRAVERSE RATE" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=DECIMAL" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=10" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Traverse Rate" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" + txtTraverse.Text + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf

    End Sub

    ''' <summary>
    ''' A click produces exactly the same Machine string and txtMachCode text as the TextChanged
    ''' handler. This refreshes both from the current values of the other three boxes even when the
    ''' controller text itself has not changed.
    ''' </summary>
    Private Sub txtController_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Click

        Machine = ""
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=MACHINE NAME" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Machine Name" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Controller Type" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf

        ' As in the TextChanged handler, the visible box gets only the controller block, and the
        ' remaining blocks go into Machine alone.
        txtMachCode.Text = ""
        txtMachCode.Text = txtMachCode.Text + "*-----------------------------------" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRNAME=CONTROLLER_TYPE" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRVTYPE=CHARACTER" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRSEL=N" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRINLEN=60" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRSHORT=Controller Type" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":CODETYPE=FORMAT" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":LEFT_PLACES=0" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":RIGHT_PLACES=0" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":UNITFLAG=NON_CONVERT" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTRUSED=1" + vbCrLf
        txtMachCode.Text = txtMachCode.Text + ":ATTREND" + vbCrLf

        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=MILL Z HOME" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=DECIMAL" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=3" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Z Home" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=TRAVERSE RATE" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=DECIMAL" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=10" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Traverse Rate" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" + txtTraverse.Text + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf

    End Sub

End Class
