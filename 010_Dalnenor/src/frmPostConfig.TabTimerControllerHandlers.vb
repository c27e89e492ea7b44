' Handles events on a post-configuration form that turn control states into generated text. The
' Y-axis option handlers rewrite the header code box and switch the X-axis, 5-axis and rotation
' inputs on or off. The tab control's Enter handler sizes the tabs, focuses a control on each page
' and sets the edit menu and toolbar items. The arc rounding box writes one line into the misc
' code box, and a change to the controller text rebuilds the shared Machine string of attribute
' blocks plus a one-block preview in the machine code box.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	Private Sub optYAxis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optYAxis.CheckedChanged
		' eventSender is typed Object, so reading .Checked is a late-bound call that compiles only
		' because Option Strict is Off; the test skips the event raised for the button being
		' unchecked, so the rebuild runs once per switch.
		If eventSender.Checked Then
			Dim index As Short = optYAxis.GetIndex(eventSender)
			' Clearing first makes the three appended lines replace the old header instead of
			' piling up; for example, checking option 2 leaves exactly ":5AXIS_MILLING=FALSE",
			' ":4AXIS_X_MILLING=FALSE" and ":4AXIS_Y_MILLING=TRUE", each ending in CR/LF.
			txtHeaderCode.Text = "" 'clear the header code text box
			'Mapping the X and Y axis
			If optYAxis(1).Checked = True Then
                ' Option 1 writes FALSE for all three axis flags, re-enables the X-axis and 5-axis
                ' choices and hides every rotation, tilt and trailing field.
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
				'X and 5 axis may change during the execute1 event
				optXAxis(1).Enabled = True
				optXAxis(2).Enabled = True
				optXAxis(3).Enabled = True
				opt5Axis(1).Enabled = True
				opt5Axis(2).Enabled = True
				'compensate
				lblRotation.Visible = False
				txtRotation.Visible = False
				lblTilt.Visible = False
				txtTilt.Visible = False
				lblRotateTrailing.Visible = False
				txtRotateTrailing.Visible = False
				lblTiltTrailing.Visible = False
				txtTiltTrailing.Visible = False
			End If
			' Option 2 writes TRUE for the Y flag, locks the X-axis and 5-axis choices and shows
			' only the rotation and trailing-rotation inputs; tilt stays hidden. If several blocks
			' matched, each later block would append its lines after the earlier ones and
			' overwrite their Enabled and Visible settings.
			If optYAxis(2).Checked = True Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=TRUE" & vbCrLf
				'X and 5 axis may change during the execute1 event
				optXAxis(1).Enabled = False
				optXAxis(2).Enabled = False
				optXAxis(3).Enabled = False
				opt5Axis(1).Enabled = False
				opt5Axis(2).Enabled = False
				'compensate
				lblRotation.Visible = True
				txtRotation.Visible = True
				lblTilt.Visible = False
				txtTilt.Visible = False
				lblRotateTrailing.Visible = True
				txtRotateTrailing.Visible = True
				lblTiltTrailing.Visible = False
				txtTiltTrailing.Visible = False
			End If
			' Option 3 differs from option 2 only in writing CENTER for the Y flag; the control
			' states it sets are identical.
			If optYAxis(3).Checked = True Then
                txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
                txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=CENTER" & vbCrLf
				'X and 5 axis may change during the execute1 event
				optXAxis(1).Enabled = False
				optXAxis(2).Enabled = False
				optXAxis(3).Enabled = False
				opt5Axis(1).Enabled = False
				opt5Axis(2).Enabled = False
				'compensate
				lblRotation.Visible = True
				txtRotation.Visible = True
				lblTilt.Visible = False
				txtTilt.Visible = False
				lblRotateTrailing.Visible = True
				txtRotateTrailing.Visible = True
				lblTiltTrailing.Visible = False
				txtTiltTrailing.Visible = False
			End If
		End If
		
	End Sub
	
	''' <summary>
	''' Runs whenever focus enters any Y-axis button, whether or not it is checked, and rebuilds the
	''' same header text as the CheckedChanged handler. It does not touch the trailing rotation and
	''' tilt fields, so those keep whatever visibility the last CheckedChanged call gave them.
	''' </summary>
	Private Sub optYAxis_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optYAxis.Enter
		
		Dim index As Short = optYAxis.GetIndex(eventSender)
		txtHeaderCode.Text = "" 'clear the header code text box
		'Mapping the X and Y axis
		If optYAxis(1).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=FALSE" & vbCrLf
			'X and 5 axis may change during the execute1 event
			optXAxis(1).Enabled = True
			optXAxis(2).Enabled = True
			optXAxis(3).Enabled = True
			opt5Axis(1).Enabled = True
			opt5Axis(2).Enabled = True
			'compensate
			lblRotation.Visible = False
			txtRotation.Visible = False
			lblTilt.Visible = False
			txtTilt.Visible = False
		End If
		' Same TRUE mapping as the CheckedChanged handler, minus the trailing-field updates.
		If optYAxis(2).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=TRUE" & vbCrLf
			'X and 5 axis may change during the execute1 event
			optXAxis(1).Enabled = False
			optXAxis(2).Enabled = False
			optXAxis(3).Enabled = False
			opt5Axis(1).Enabled = False
			opt5Axis(2).Enabled = False
			'compensate
			lblRotation.Visible = True
			txtRotation.Visible = True
			lblTilt.Visible = False
			txtTilt.Visible = False
		End If
		' Same CENTER mapping as the CheckedChanged handler, minus the trailing-field updates.
		If optYAxis(3).Checked = True Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":5AXIS_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_X_MILLING=FALSE" & vbCrLf
            txtHeaderCode.Text = txtHeaderCode.Text & ":4AXIS_Y_MILLING=CENTER" & vbCrLf
			'X and 5 axis may change during the execute1 event
			optXAxis(1).Enabled = False
			optXAxis(2).Enabled = False
			optXAxis(3).Enabled = False
			opt5Axis(1).Enabled = False
			opt5Axis(2).Enabled = False
			'compensate
			lblRotation.Visible = True
			txtRotation.Visible = True
			lblTilt.Visible = False
			txtTilt.Visible = False
		End If

	End Sub
	
	Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
		' A Static local is initialised once, on the first call, and keeps its value between
		' calls; each selection change then stores the newly selected tab index in it.
		Static Lastab As Short = SSTab1.SelectedIndex
		Lastab = SSTab1.SelectedIndex
	End Sub
	
	''' <summary>
	''' Each time the tab control gains focus it is resized to the form's current Height and Width.
	''' The page index then picks which control gets focus. Pages 0 to 8 disable Undo, Cut, Copy and
	''' Paste plus toolbar items 7, 8, 9 and 11, page 9 enables the four menus, and any other index
	''' changes nothing after the resize.
	''' </summary>
	Private Sub SSTab1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.Enter
		'Auto Size the tabs to fit the screen
		SSTab1.Height = Me.Height
		SSTab1.Width = Me.Width
		
		If SSTab1.SelectedIndex = 0 Then
			' SelectionStart 0 puts the caret at the start of the machine name rather than
			' wherever it was left.
			txtMachineName.Focus()
			txtMachineName.SelectionStart = 0
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            ' Items.Item uses zero-based positions in the ToolStrip collection, and separators
            ' count toward those positions. Inserting, removing or reordering toolbar items shifts
            ' which buttons these numbers reach, here and in every copy of this block below.
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		If SSTab1.SelectedIndex = 1 Then 'Number Format(s)
			chkNumFormat(1).Focus()
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		If SSTab1.SelectedIndex = 2 Then 'Sequence Number
			' Each test focuses the checked sequence button among 1 to 6. If more than one
			' reported Checked, the last Focus call would win; if none is checked, focus stays on
			' the tab control.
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
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		If SSTab1.SelectedIndex = 3 Then 'Pocket
			chkPocket(1).Focus()
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		If SSTab1.SelectedIndex = 4 Then 'Slice
			chkSlice(1).Focus()
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		If SSTab1.SelectedIndex = 5 Then 'Drill
			chkDrill(1).Focus()
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		If SSTab1.SelectedIndex = 6 Then 'Back Bore
			chkBackBore(1).Focus()
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		If SSTab1.SelectedIndex = 7 Then 'Setup Sheet
			chkSetupProNum.Focus()
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		' The Miscellaneous page gets no Focus call, so focus stays on the tab control itself.
		If SSTab1.SelectedIndex = 8 Then 'Miscellaneous
			'Disable these menu and toolbar items
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
            tbrToolBar.Items.Item(7).Enabled = False
            tbrToolBar.Items.Item(8).Enabled = False
            tbrToolBar.Items.Item(9).Enabled = False
            tbrToolBar.Items.Item(11).Enabled = False
		End If
		' Only the menus are enabled here; toolbar items 7, 8, 9 and 11 keep whatever state an
		' earlier page or the code box's Enter handler left them in.
		If SSTab1.SelectedIndex = 9 Then 'Code
			'Enable these menu items
			mnuUndo.Enabled = True
			mnuCut.Enabled = True
			mnuCopy.Enabled = True
			mnuPaste.Enabled = True
		End If
	End Sub
	
	Private Sub SSTab1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSTab1.MouseUp
        ' MouseButtons values are bit flags, so integer division by &H100000 gives the VB6-style
        ' code: Left (&H100000) becomes 1 and Right (&H200000) becomes 2.
        Dim Button As Short = eventArgs.Button \ &H100000
        ' Dividing the modifier flags by &H10000 gives VB6 shift codes: Shift is 1, Control is 2
        ' and Alt is 4, and held keys add up, so Shift+Control gives 3.
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' The pixel position is converted to twips, the unit VB6 mouse handlers received.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		' While the help cursor is showing, a left-button release on the tab control puts the
		' normal cursor back; other buttons leave it unchanged.
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then
			If Button = 1 Then Me.Cursor = System.Windows.Forms.Cursors.Default
		End If
	End Sub

    Private Sub Text1_KeyDown(ByRef KeyCode As Short, ByRef Shift As Short)
    End Sub

    Private Sub tmrCheckKey_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrCheckKey.Tick
        ' Writes the whole code box to the debug output on every tick. Debug.Print is a
        ' conditional Debug call, so release builds drop it.
        Debug.Print(txtCode.Text)
    End Sub

    Private Sub txtArcRound_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.TextChanged
        ' Replaces the entire misc code box with a single line on every keystroke; for example,
        ' typing 0.01 leaves ":C: ARC_ROUNDING_POINT=0.01" followed by CR/LF.
        txtMiscCode.Text = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
    End Sub

    Private Sub txtArcRound_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.Enter
        ' Repeating the same assignment on focus fills the misc code box from the current value
        ' before any edit is made.
        txtMiscCode.Text = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
    End Sub

    Private Sub txtArcRound_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtArcRound.KeyPress
        ' Asc turns the typed character into its code so the VB6-style KeyAscii logic below can
        ' test it; 13 is Enter.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        'If enter is pressed then set focus to smalll arc checkbox
        If KeyAscii = 13 Then
            ' Enter moves focus on to the small-arc checkbox, so the user can go through the
            ' fields with the keyboard.
            chkSmallArc.Focus()
        End If
        ' The code is written back to KeyChar, and a value of 0 marks the key handled. That
        ' follows the VB6 rule where a handler cancels a keystroke by zeroing KeyAscii; nothing
        ' above changes it, so the key still reaches the box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Setting ReadOnly rather than Enabled keeps the generated text selectable and copyable while
    ''' blocking edits.
    ''' </summary>
    Private Sub txtAttachCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Enter
        'so they can't vary it in the post
        txtAttachCode.ReadOnly = True
    End Sub

    Private Sub txtAttachCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Leave
        txtAttachCode.Enabled = True
    End Sub

    ''' <summary>
    ''' As with the attach code box, ReadOnly lets the bore code be selected and copied but not
    ''' changed.
    ''' </summary>
    Private Sub txtBoreCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBoreCode.Enter
        'keeps them from tampering with the code in posts
        txtBoreCode.ReadOnly = True
    End Sub

    Private Sub txtBoreCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBoreCode.Leave
        txtBoreCode.Enabled = True
    End Sub

    ''' <summary>
    ''' Entering the code box turns the edit menus and toolbar items off again. It overrides the
    ''' enabling done when the Code page's tab control received focus, so the final state depends on
    ''' which of the two Enter events fired last.
    ''' </summary>
    Private Sub txtCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCode.Enter
        'Disable these menu and toolbar items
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
    ''' Rebuilds the shared Machine string from scratch on every change to the controller text. Four
    ''' fixed blocks come first: machine name, controller type, Z home and traverse rate. Up to six
    ''' optional blocks follow, each added when its checkbox is Checked. It also reads the machine
    ''' name, Z home, traverse and version boxes, but only a controller change triggers it, so edits
    ''' to those boxes alone do not refresh Machine here.
    ''' </summary>
    Private Sub txtController_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.TextChanged

        'remembers the changes in the string
        Machine = ""
        'Default Settings
        'these lines print out the characteristics of the configuration questions
        'Asks the Cam User the Machine Name
        Machine = Machine & "*-----------------------------------" & vbCrLf
        ' Each attribute block opens with the dashed separator line and closes with ":ATTREND";
        ' values from text boxes go into ATTRDEFAULT exactly as typed, for example
        ' ":ATTRDEFAULT=MILL1".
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
        'Asks the Cam User the Controller type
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
        'Asks the Cam User the Controller type and prints it out in the description leader

        txtMachCode.Text = ""
        ' The machine code box is cleared and given only the controller-type block, the same lines
        ' as the second block of Machine, so it previews that one block rather than the whole
        ' string.
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
        'Asks the Cam User the Home Position for the Z Axis
        Machine = Machine & "*-----------------------------------" & vbCrLf
        ' The Z home and traverse blocks have no CODETYPE, word-address, places or unit lines.
        ' Their input lengths are 3 and 10, against 60 for the two descriptor blocks above.
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        'Asks the Cam User the Traverse rate
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf


        ' CheckState 1 is Checked; an Indeterminate box (state 2) adds nothing. The optional
        ' blocks are always appended in this fixed order, so with all six boxes checked Machine
        ' holds ten blocks and with none it holds four.
        If Me.chkCAMWorksVersion.CheckState = 1 Then
            'Machine Version number
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            ' Only the four version blocks carry a VAR line and ATTRSPACES=YES; the two license
            ' blocks below have neither.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If


        If Me.chkCAMWorksVersionDate.CheckState = 1 Then
            'Machine Version number
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
            Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If


        If Me.chkLibraryVersion.CheckState = 1 Then
            'Machine Version number
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
            Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If


        If Me.chkLibrarySubVersion.CheckState = 1 Then
            'Machine Version number
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
            Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If

        ' The system license block takes no value from a text box, so its ATTRDEFAULT line is left
        ' empty.
        If Me.chkSysLicense.CheckState = 1 Then
            'Machine Version number
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If


        ' Like the license block, the expiration date block has an empty default and reads no text
        ' box.
        If Me.chkLicenseExperationDate.CheckState = 1 Then
            'Machine Version number
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
    End Sub
End Class
