' Event handlers for the post-processor configuration form's tab control and several text boxes.
' Switching to or entering a tab moves focus to that tab's first input and sets the
' Undo/Cut/Copy/Paste menu items and toolbar items 7, 8, 9 and 11. The code tab (index 9) also
' shows or hides cmdCode buttons according to optA, optB and optC. The controller box's
' TextChanged, Click and Enter events all rebuild the shared Machine string and the txtMachCode
' display from the current machine name, controller and traverse text, while the arc-rounding box
' rewrites txtMiscCode. Pressing Enter in the single-line boxes moves focus to the next input.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs each time the selected tab changes. Each index is tested by its own If, but only one
	''' can match, so the blocks never combine. Indexes 0 to 5, 7 and 8 disable the four edit menu
	''' items and toolbar items 7, 8, 9 and 11. Index 6 changes nothing, so the previous tab's state
	''' stays. Index 9 enables the menu items but leaves the toolbar items untouched. SSTab1_Enter
	''' repeats this logic, so a change here usually needs the same change there.
	''' </summary>
	Private Sub SSTab1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.SelectedIndexChanged
		Static lastSelecteTtab As Short = SSTab1.SelectedIndex
		
		lastSelecteTtab = SSTab1.SelectedIndex
		
		' Focus goes to the machine name box with the caret at position 0, so typing starts before
		' any existing text rather than replacing it.
		If SSTab1.SelectedIndex = 0 Then
			txtMachineName.Focus()
			txtMachineName.SelectionStart = 0
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			' Toolbar items are addressed by position, so adding or removing a toolbar item shifts
			' which buttons indexes 7, 8, 9 and 11 refer to.
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 1 Then
			' Tabs 1, 3, 4 and 5 focus element 1 of their control arrays. If that control cannot
			' take focus, Focus returns False and focus stays where it was.
			chkNumFormat(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		' Focus goes to whichever optSeq button from 1 to 6 is checked. If none is checked, focus
		' does not move. If several were checked, the highest index would end with focus, because
		' each later Focus call overrides the earlier one.
		If SSTab1.SelectedIndex = 2 Then 
			If optSeq(1).Checked Then optSeq(1).Focus()
			If optSeq(2).Checked Then optSeq(2).Focus()
			If optSeq(3).Checked Then optSeq(3).Focus()
			If optSeq(4).Checked Then optSeq(4).Focus()
			If optSeq(5).Checked Then optSeq(5).Focus()
			If optSeq(6).Checked Then optSeq(6).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 3 Then 
			chkProfile(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 4 Then 
			chkDrill(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 5 Then 
			chkBar(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 6 Then 
			
		End If
		
		If SSTab1.SelectedIndex = 7 Then 
			chkSetupProNum.Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		' Tab 8 moves no focus and only applies the disabled edit state.
		If SSTab1.SelectedIndex = 8 Then 
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		' On the code tab the four edit menu items are enabled. Toolbar items 7, 8, 9 and 11 keep
		' whatever state the last tab or txtCode_Enter set.
		If SSTab1.SelectedIndex = 9 Then 
			Dim x As Integer
			
			mnuUndo.Enabled = True
			mnuCut.Enabled = True
			mnuCopy.Enabled = True
			mnuPaste.Enabled = True
			
			' cmdCode(36) is always disabled on this tab. cmdCode(26) is re-enabled only when
			' chkMaxrpm is in any state other than Unchecked, so Checked and Indeterminate both
			' enable it.
			cmdCode(26).Enabled = False
			cmdCode(36).Enabled = False
			If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				cmdCode(26).Enabled = True
			End If
			
			
			' Every button is first made visible so the hiding below starts from a known state on
			' each visit. Index 46 is skipped and keeps its previous visibility.
			For x = 1 To 45
				cmdCode(x).Visible = True
			Next x
			For x = 47 To 124
				cmdCode(x).Visible = True
			Next x
			
			' The option blocks below can overlap. Example with only optB checked: the
			' optA-or-optB block hides 79, 81, 95 to 100 and 123, and the optB-or-optC block hides
			' 27, 51, 52, 53 and 101. Buttons 47 to 49 and 16 to 18 stay visible.
			If optA.Checked Then 
				cmdCode(47).Visible = False
				cmdCode(48).Visible = False
				cmdCode(49).Visible = False
				cmdCode(93).Visible = False
				cmdCode(102).Visible = False
				cmdCode(111).Visible = False
				cmdCode(112).Visible = False
				cmdCode(122).Visible = False
				cmdCode(124).Visible = False
			End If
			If optC.Checked Then 
				cmdCode(16).Visible = False
				cmdCode(17).Visible = False
				cmdCode(18).Visible = False
				
				cmdCode(28).Visible = False
				cmdCode(29).Visible = False
				cmdCode(30).Visible = False
				cmdCode(31).Visible = False
				cmdCode(32).Visible = False
			End If
			' cmdCode(123) is hidden here and again by the next block, so it stays visible only
			' when none of optA, optB and optC is checked.
			If optA.Checked Or optB.Checked Then 
				cmdCode(79).Visible = False
				cmdCode(81).Visible = False
				cmdCode(95).Visible = False
				cmdCode(96).Visible = False
				cmdCode(97).Visible = False
				cmdCode(98).Visible = False
				cmdCode(99).Visible = False
				cmdCode(100).Visible = False
				cmdCode(123).Visible = False
			End If
			If optA.Checked Or optC.Checked Then 
				cmdCode(123).Visible = False
			End If
			If optB.Checked Or optC.Checked Then 
				cmdCode(27).Visible = False
				cmdCode(51).Visible = False
				cmdCode(52).Visible = False
				cmdCode(53).Visible = False
				cmdCode(101).Visible = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' Runs when the tab control receives focus. It first stretches SSTab1 to the form's outer
	''' Height and Width. It then applies the same per-tab focus, menu and cmdCode logic as
	''' SSTab1_SelectedIndexChanged, so the state is set even when focus returns without a tab
	''' change.
	''' </summary>
	Private Sub SSTab1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTab1.Enter
		SSTab1.Height = Me.Height
		SSTab1.Width = Me.Width
		
		If SSTab1.SelectedIndex = 0 Then
			txtMachineName.Focus()
			txtMachineName.SelectionStart = 0
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 1 Then
			chkNumFormat(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 2 Then 
			If optSeq(1).Checked Then optSeq(1).Focus()
			If optSeq(2).Checked Then optSeq(2).Focus()
			If optSeq(3).Checked Then optSeq(3).Focus()
			If optSeq(4).Checked Then optSeq(4).Focus()
			If optSeq(5).Checked Then optSeq(5).Focus()
			If optSeq(6).Checked Then optSeq(6).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 3 Then 
			chkProfile(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 4 Then 
			chkDrill(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 5 Then 
			chkBar(1).Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 6 Then 
			
		End If
		
		If SSTab1.SelectedIndex = 7 Then 
			chkSetupProNum.Focus()
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 8 Then 
			
			mnuUndo.Enabled = False
			mnuCut.Enabled = False
			mnuCopy.Enabled = False
			mnuPaste.Enabled = False
			tbrToolBar.Items(7).Enabled = False
			tbrToolBar.Items(8).Enabled = False
			tbrToolBar.Items(9).Enabled = False
			tbrToolBar.Items(11).Enabled = False
		End If
		
		If SSTab1.SelectedIndex = 9 Then 
			Dim x As Integer
			
			mnuUndo.Enabled = True
			mnuCut.Enabled = True
			mnuCopy.Enabled = True
			mnuPaste.Enabled = True
			
			cmdCode(26).Enabled = False
			cmdCode(36).Enabled = False
			' The CheckState value is converted to Boolean here: Unchecked (0) gives False, and
			' Checked (1) or Indeterminate (2) give True. This matches the explicit Unchecked
			' comparison in SSTab1_SelectedIndexChanged.
			If chkMaxrpm.CheckState Then
				cmdCode(26).Enabled = True
			End If
			
			
			For x = 1 To 45
				cmdCode(x).Visible = True
			Next x
			For x = 47 To 124
				cmdCode(x).Visible = True
			Next x
			
			If optA.Checked Then 
				cmdCode(47).Visible = False
				cmdCode(48).Visible = False
				cmdCode(49).Visible = False
				cmdCode(93).Visible = False
				cmdCode(102).Visible = False
				cmdCode(111).Visible = False
				cmdCode(112).Visible = False
				cmdCode(122).Visible = False
				cmdCode(124).Visible = False
			End If
			If optC.Checked Then 
				cmdCode(16).Visible = False
				cmdCode(17).Visible = False
				cmdCode(18).Visible = False
				
				cmdCode(28).Visible = False
				cmdCode(29).Visible = False
				cmdCode(30).Visible = False
				cmdCode(31).Visible = False
				cmdCode(32).Visible = False
			End If
			If optA.Checked Or optB.Checked Then 
				cmdCode(79).Visible = False
				cmdCode(81).Visible = False
				cmdCode(95).Visible = False
				cmdCode(96).Visible = False
				cmdCode(97).Visible = False
				cmdCode(98).Visible = False
				cmdCode(99).Visible = False
				cmdCode(100).Visible = False
				cmdCode(123).Visible = False
			End If
			If optA.Checked Or optC.Checked Then 
				cmdCode(123).Visible = False
			End If
			If optB.Checked Or optC.Checked Then 
				cmdCode(27).Visible = False
				cmdCode(51).Visible = False
				cmdCode(52).Visible = False
				cmdCode(53).Visible = False
				cmdCode(101).Visible = False
			End If
		End If
	End Sub
	
	''' <summary>
	''' A left-button release on the tab control while the form shows the Help cursor returns the
	''' form to the default cursor.
	''' </summary>
	Private Sub SSTab1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSTab1.MouseUp
		' Integer division maps .NET MouseButtons to VB6 button codes. Left is &H100000, so
		' 1048576 \ 1048576 = 1, which matches LeftButton, and Right (&H200000) gives 2. The Shift
		' line does the same for modifier keys: Keys.Shift &H10000 gives 1 and Keys.Control
		' &H20000 gives 2.
		Dim Button As Short = eventArgs.Button \ &H100000
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		If (Me.Cursor Is Cursors.Help) Then
			If Button = VB6.MouseButtonConstants.LeftButton Then
				Me.Cursor = Cursors.Default
			End If
		End If
	End Sub
	
	Private Sub tmrCheckKey_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrCheckKey.Tick
		
	End Sub
	''' <summary>
	''' Each edit replaces txtMiscCode entirely with one line built from the arc-rounding text. For
	''' example, "0.01" gives ":C: ARC_ROUNDING_POINT=0.01" followed by CR LF. Any other text in
	''' txtMiscCode is lost.
	''' </summary>
	Private Sub txtArcRound_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.TextChanged
		txtMiscCode.Text = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
	End Sub
	
	''' <summary>
	''' Rebuilding on Enter makes txtMiscCode show the current value as soon as the box gets focus,
	''' even if the box was not edited.
	''' </summary>
	Private Sub txtArcRound_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtArcRound.Enter
		txtMiscCode.Text = ":C: ARC_ROUNDING_POINT=" & txtArcRound.Text & vbCrLf
	End Sub
	
	''' <summary>
	''' Keys.Return is 13, the same code as the carriage-return character, so pressing Enter moves
	''' focus on to chkSmallArc.
	''' </summary>
	Private Sub txtArcRound_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtArcRound.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = Keys.Return Then
			chkSmallArc.Focus()
		End If
		
		' KeyChar is written back, and the event is marked handled when KeyAscii is 0, following
		' the VB6 way of swallowing a key. Nothing here sets KeyAscii to 0, so only an incoming
		' NUL character is swallowed.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Entering the box makes it read-only. The Leave handler sets Enabled rather than ReadOnly, so
	''' within this file ReadOnly stays True after the first visit.
	''' </summary>
	Private Sub txtAttachCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Enter
		txtAttachCode.ReadOnly = True
	End Sub
	
	Private Sub txtAttachCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAttachCode.Leave
		txtAttachCode.Enabled = True
	End Sub
	
	''' <summary>
	''' This overrides the enabling done for tab 9. While txtCode has focus, the edit commands stay
	''' off until another handler turns them on.
	''' </summary>
	Private Sub txtCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCode.Enter
		mnuUndo.Enabled = False
		mnuCut.Enabled = False
		mnuCopy.Enabled = False
		mnuPaste.Enabled = False
		tbrToolBar.Items(7).Enabled = False
		tbrToolBar.Items(8).Enabled = False
		tbrToolBar.Items(9).Enabled = False
		tbrToolBar.Items(11).Enabled = False
		
	End Sub
	
	''' <summary>
	''' Rebuilds the shared Machine string from scratch on every edit, so repeated events never
	''' stack copies. It holds three attribute blocks in this order: machine name, controller type
	''' and traverse rate. Each block opens with a dashed separator line and closes with :ATTREND.
	''' The first two blocks carry format fields, and the traverse block stops after its default.
	''' Click and Enter build exactly the same text, so any change to a line here must be copied to
	''' both.
	''' </summary>
	Private Sub txtController_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.TextChanged
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The current machine name is embedded as the default. For example, the name "MILL1" gives
		' ":ATTRDEFAULT=MILL1", and an empty box gives a line ending right after the equals sign.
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
		' txtMachCode shows only the controller block, not the machine-name or traverse blocks
		' held in Machine. It is cleared first so its text does not grow on each event.
		txtMachCode.Text = ""
		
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
		' The traverse block is appended to Machine after the display is built. Its ATTRVTYPE is
		' DECIMAL with an input length of 10, against 60 characters for the two CHARACTER blocks.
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
	''' Same rebuild as txtController_TextChanged, triggered by a click. Machine and txtMachCode
	''' thus pick up edits made in txtMachineName or txtTraverse since the last rebuild.
	''' </summary>
	Private Sub txtController_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Click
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
		txtMachCode.Text = ""
		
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
	''' Same rebuild again on focus entry, so Machine already reflects the current machine name and
	''' traverse rate before any typing in the controller box.
	''' </summary>
	Private Sub txtController_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Enter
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
		txtMachCode.Text = ""
		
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
	''' Enter (code 13) moves focus from the controller box to txtTraverse. The rest follows the
	''' same VB6 KeyAscii pattern as txtArcRound_KeyPress.
	''' </summary>
	Private Sub txtController_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtController.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = Keys.Return Then
			txtTraverse.Focus()
		End If
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
