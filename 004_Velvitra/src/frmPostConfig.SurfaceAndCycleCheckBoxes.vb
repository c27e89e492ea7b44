Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every box in the chkSlice control array shares this handler, and the whole MILL_SLICE_CUT
	''' block is rebuilt from the states of all its boxes, not only the one that changed. Lines come
	''' out in index order, not in the order boxes were ticked. Checking box 4 and then box 1 gives
	''' five lines: the separator, :OPERID=MILL_SLICE_CUT, :OPERLIST=abs inc, :OPERLIST=x tool
	''' change and :OPEREND.
	''' </summary>
	Private Sub chkSlice_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSlice.CheckStateChanged
		Dim Index As Short = chkSlice.GetIndex(eventSender)

      ' This assigns rather than appends, so every rebuild replaces the whole box. txtMill3DCode
      ' is shared by chkSlice, chkTopo and chkUV, so it holds only the block of whichever group
      ' was changed or entered last.
      txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
      ' The OPERID line follows the separator directly. The slice group writes no OPERSUB line,
      ' unlike the drilling groups that share txtDrillCode, so the 3D blocks differ only in their
      ' OPERID value and their OPERLIST lines.
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_SLICE_CUT" & vbCrLf
      ' With Option Strict Off the CheckState enum converts to Boolean. Unchecked (0) adds
      ' nothing, while Checked (1) and Indeterminate (2) both add the line. Only indices 1 to 5
      ' are read.
      If chkSlice(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkSlice(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkSlice(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkSlice(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkSlice(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
      ' :OPEREND is always written. With no box checked the block is just the separator, the
      ' OPERID line and :OPEREND.
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' This also fires when Enter cycling in chkSlice_KeyPress moves focus to the next box of this
	''' group. Each step of that cycle therefore rebuilds the same block, and the text stays
	''' unchanged as the user walks the group.
	''' </summary>
	Private Sub chkSlice_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSlice.Enter
		Dim Index As Short = chkSlice.GetIndex(eventSender)

      ' Enter repeats the CheckStateChanged build so the box matches this group as soon as it gets
      ' focus, even when nothing changes. Keep both copies identical or the text will depend on
      ' how the group was reached.
      txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_SLICE_CUT" & vbCrLf
      If chkSlice(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkSlice(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkSlice(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkSlice(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkSlice(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Enter walks focus through this group. KeyAscii is the character code, and the Enter key
	''' arrives as carriage return, 13, which matches the numeric value of Keys.Enter used in the
	''' comparison.
	''' </summary>
	Private Sub chkSlice_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSlice.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkSlice.GetIndex(eventSender)

		' Enter (13) cycles focus 1, 2, 3, 4, 5, then back to 1 within this group. An Index
		' outside 1 to 5 moves nothing.
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			' These are separate Ifs, not ElseIf, but Index is read once before them and Focus
			' does not change it, so at most one test matches. Pressing Enter on box 2 focuses box
			' 3, and the later Index = 3 test still sees 2.
			If Index = 1 Then chkSlice(2).Focus()
			If Index = 2 Then chkSlice(3).Focus()
			If Index = 3 Then chkSlice(4).Focus()
			If Index = 4 Then chkSlice(5).Focus()
			' Box 5 wraps to box 1, so repeated Enter presses keep focus inside this group and
			' never reach another control.
			If Index = 5 Then chkSlice(1).Focus()
		End If
		
		' KeyChar is written back unchanged. Handled is set only when KeyAscii is 0, which no
		' branch here produces, so Enter still reaches the checkbox after focus moves.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

    ''' <summary>
    ''' Checking enables txtArcRound and unchecking disables it, so the round value can only be
    ''' edited while small arcs are handled.
    ''' </summary>
    Private Sub chkSmallArc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.CheckStateChanged
      ' CheckState is tested as a Boolean here, so Indeterminate enables txtArcRound and writes
      ' NO_SMALL_ARC=1 just as Checked does.
      If chkSmallArc.CheckState Then
         txtArcRound.Enabled = True
         ' txtMiscCode is replaced, not appended, so it holds exactly one NO_SMALL_ARC line: 1
         ' when checked, 0 otherwise.
         txtMiscCode.Text = ":C: NO_SMALL_ARC=1" & vbCrLf
      Else
         txtArcRound.Enabled = False
         txtMiscCode.Text = ":C: NO_SMALL_ARC=0" & vbCrLf
      End If
   End Sub

   ''' <summary>
   ''' This repeats the CheckStateChanged logic so the enabled state and text are correct when the
   ''' box gains focus without a change.
   ''' </summary>
   Private Sub chkSmallArc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.Enter
      ' Any change to the NO_SMALL_ARC text or to the enabling rule has to be made in both this
      ' handler and chkSmallArc_CheckStateChanged. Otherwise the state after a click would differ
      ' from the state after a plain focus change.
      If chkSmallArc.CheckState Then
         txtArcRound.Enabled = True
         txtMiscCode.Text = ":C: NO_SMALL_ARC=1" & vbCrLf
      Else
         txtArcRound.Enabled = False
         txtMiscCode.Text = ":C: NO_SMALL_ARC=0" & vbCrLf
      End If
   End Sub

   ''' <summary>
   ''' There is no cycle here because chkSmallArc is a single box, not a control array. Enter points
   ''' only at txtArcRound, whatever the check state.
   ''' </summary>
   Private Sub chkSmallArc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSmallArc.KeyPress
      Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

      If KeyAscii = System.Windows.Forms.Keys.Enter Then
         ' Focus is tried only while txtArcRound is visible. If the box is unchecked, txtArcRound
         ' is disabled and Focus does not move there.
         If txtArcRound.Visible Then txtArcRound.Focus()
      End If

      ' Chr(Asc(...)) rebuilds the same character for ordinary keys, so KeyChar reaches the
      ' checkbox as typed. Only a KeyAscii of 0 would swallow the key, and nothing above sets it
      ' to 0.
      eventArgs.KeyChar = Chr(KeyAscii)
      If KeyAscii = 0 Then
         eventArgs.Handled = True
      End If
   End Sub

   ''' <summary>
   ''' The test uses the Boolean conversion of CheckState, so an Indeterminate box also forwards
   ''' focus to txtArcRound on leaving. The Enter key path in chkSmallArc_KeyPress checks Visible
   ''' instead of the check state.
   ''' </summary>
   Private Sub chkSmallArc_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.Leave
      ' Leaving while checked sends focus on to txtArcRound, so the round value is the next field
      ' after turning small-arc handling on.
      If chkSmallArc.CheckState Then txtArcRound.Focus()
   End Sub

   ''' <summary>
   ''' txtHeaderCode gets exactly one line, :SPACE=TRUE or :SPACE=FALSE. Indeterminate yields TRUE
   ''' because CheckState is tested as a Boolean.
   ''' </summary>
   Private Sub chkSpaces_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.CheckStateChanged
      ' The box is cleared first so it always ends with exactly one :SPACE line.
      txtHeaderCode.Text = ""
      If chkSpaces.CheckState Then
         txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=TRUE" & vbCrLf
      Else
         txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=FALSE" & vbCrLf
      End If
   End Sub

   '----- Set Spaces in command header to True / False
   Private Sub chkSpaces_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.Enter
      ' This mirrors chkSpaces_CheckStateChanged so the header text is refreshed when the box only
      ' gains focus. Keep the two in step, or the header will depend on whether the box was
      ' clicked or tabbed into.
      txtHeaderCode.Text = ""
      If chkSpaces.CheckState Then
         txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=TRUE" & vbCrLf
      Else
         txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=FALSE" & vbCrLf
      End If
   End Sub

   ''' <summary>
   ''' Down is acted on when the key is pressed, and Up, in chkSpaces_KeyUp, when it is released.
   ''' Both send focus to chkHelical, so either arrow leaves this checkbox for the same control.
   ''' </summary>
   Private Sub chkSpaces_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSpaces.KeyDown
      Dim KeyCode As Short = eventArgs.KeyCode
      Dim Shift As Short = eventArgs.KeyData \ &H10000

      ' KeyCode carries the key without its modifier bits, so Shift+Down and Ctrl+Down match this
      ' test as well as a plain Down.
      If KeyCode = System.Windows.Forms.Keys.Down Then
         chkHelical.Focus()
      End If
   End Sub

   Private Sub chkSpaces_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSpaces.KeyPress
      Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

      If KeyAscii = System.Windows.Forms.Keys.Enter Then
         ' Enter leaves this checkbox for chkHelical instead of toggling through a group.
         chkHelical.Focus()
      End If

      eventArgs.KeyChar = Chr(KeyAscii)
      If KeyAscii = 0 Then
         eventArgs.Handled = True
      End If
   End Sub

   ''' <summary>
   ''' KeyUp fires once when the key is released, so holding Up moves focus once rather than on each
   ''' auto-repeat.
   ''' </summary>
   Private Sub chkSpaces_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSpaces.KeyUp
      Dim KeyCode As Short = eventArgs.KeyCode
      Dim Shift As Short = eventArgs.KeyData \ &H10000

      If KeyCode = System.Windows.Forms.Keys.Up Then
         chkHelical.Focus()
      End If
   End Sub

   Private Sub chkSpaces_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.Leave
      ' CheckState is read as an Integer and compared with 1, so only Checked forwards focus to
      ' chkHelical. Indeterminate (2) and Unchecked (0) leave focus wherever the user sent it.
      ' This is stricter than the Boolean tests in the other handlers, where Indeterminate counts
      ' as checked.
      Dim State As Integer = chkSpaces.CheckState
      If State = 1 Then
         chkHelical.Focus()
      Else
      End If
   End Sub

   ''' <summary>
   ''' The four drilling groups all write the header :OPERID=MILL_DRILLING. They differ in their
   ''' OPERSUB value and in which option each box index stands for. Here, with boxes 2 and 3
   ''' checked, the block has six lines: separator, OPERID, :OPERSUB=HIGH_SPEED_PECKING, plane
   ''' selection, coolant and :OPEREND.
   ''' </summary>
   Private Sub chkSpeedPeck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeck.CheckStateChanged
      Dim Index As Short = chkSpeedPeck.GetIndex(eventSender)

      ' txtDrillCode is shared by chkSpeedPeck, chkSpotDrill, chkTap and chkVarPeck. Each rebuild
      ' starts with an assignment, so the box shows one drilling block at a time, from the group
      ' touched last.
      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      ' The OPERSUB line goes between OPERID and the OPERLIST lines, and each drilling group
      ' writes its own subtype there.
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
      If chkSpeedPeck(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkSpeedPeck(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkSpeedPeck(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkSpeedPeck(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkSpeedPeck(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
   End Sub

   ''' <summary>
   ''' Entering any box of this group replaces whatever drilling block another group left in
   ''' txtDrillCode with this group's block, built from its current states. The other groups' boxes
   ''' keep their states, so their block reappears when one of them is entered again.
   ''' </summary>
   Private Sub chkSpeedPeck_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpeedPeck.Enter
      Dim Index As Short = chkSpeedPeck.GetIndex(eventSender)

      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
      If chkSpeedPeck(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkSpeedPeck(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkSpeedPeck(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkSpeedPeck(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkSpeedPeck(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
   End Sub

   ''' <summary>
   ''' Enter walks focus 1 to 5 and back to 1, the same five-box cycle as chkSlice. An Index outside
   ''' that range matches no test and focus stays put.
   ''' </summary>
   Private Sub chkSpeedPeck_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSpeedPeck.KeyPress
      Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
      Dim Index As Short = chkSpeedPeck.GetIndex(eventSender)

      If KeyAscii = System.Windows.Forms.Keys.Enter Then
         If Index = 1 Then chkSpeedPeck(2).Focus()
         If Index = 2 Then chkSpeedPeck(3).Focus()
         If Index = 3 Then chkSpeedPeck(4).Focus()
         If Index = 4 Then chkSpeedPeck(5).Focus()
         If Index = 5 Then chkSpeedPeck(1).Focus()
      End If

      eventArgs.KeyChar = Chr(KeyAscii)
      If KeyAscii = 0 Then
         eventArgs.Handled = True
      End If
   End Sub

	''' <summary>
	''' The spot drill group has six boxes. Its option list, this handler, chkSpotDrill_Enter and
	''' the six-stop cycle in chkSpotDrill_KeyPress must stay in step. Checking boxes 1 and 4 gives
	''' six lines: separator, OPERID, :OPERSUB=SPOT_DRILLING, abs inc, dwell and :OPEREND.
	''' </summary>
	Private Sub chkSpotDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrill.CheckStateChanged
		Dim Index As Short = chkSpotDrill.GetIndex(eventSender)

      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=SPOT_DRILLING" & vbCrLf
      If chkSpotDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkSpotDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkSpotDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      ' In this group index 4 is dwell, so the tool change lines move to indices 5 and 6. The same
      ' index does not mean the same option in every group.
      If chkSpotDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=dwell" & vbCrLf
      If chkSpotDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      ' Box 6 is the last one read here. With boxes 5 and 6 both checked, x tool change comes
      ' before y tool change, matching their order in the other groups.
      If chkSpotDrill(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Keep this in step with chkSpotDrill_CheckStateChanged, including the read of box 6. If one
	''' read six boxes and the other five, the y tool change line would appear or vanish depending
	''' only on whether the group was clicked or entered.
	''' </summary>
	Private Sub chkSpotDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpotDrill.Enter
		Dim Index As Short = chkSpotDrill.GetIndex(eventSender)

      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=SPOT_DRILLING" & vbCrLf
      If chkSpotDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkSpotDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkSpotDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkSpotDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=dwell" & vbCrLf
      If chkSpotDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkSpotDrill(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Enter moves focus on to the next of the six spot drill boxes. Each box reached fires
	''' chkSpotDrill_Enter, which rebuilds the same SPOT_DRILLING block.
	''' </summary>
	Private Sub chkSpotDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSpotDrill.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkSpotDrill.GetIndex(eventSender)

		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			If Index = 1 Then chkSpotDrill(2).Focus()
			If Index = 2 Then chkSpotDrill(3).Focus()
			If Index = 3 Then chkSpotDrill(4).Focus()
			If Index = 4 Then chkSpotDrill(5).Focus()
			' This group has six boxes, so the cycle wraps from 6 to 1 rather than from 5.
			If Index = 5 Then chkSpotDrill(6).Focus()
         If Index = 6 Then chkSpotDrill(1).Focus()
      End If

      eventArgs.KeyChar = Chr(KeyAscii)
      If KeyAscii = 0 Then
         eventArgs.Handled = True
      End If
   End Sub

   ''' <summary>
   ''' Tapping keeps the shared first five options and adds rigid tap as a sixth box, so indices 1
   ''' to 5 mean the same here as in chkSpeedPeck and chkVarPeck. With boxes 3 and 6 checked, the
   ''' block is separator, OPERID, :OPERSUB=TAPPING, coolant, rigid tap and :OPEREND.
   ''' </summary>
   Private Sub chkTap_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTap.CheckStateChanged
      Dim Index As Short = chkTap.GetIndex(eventSender)

      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=TAPPING" & vbCrLf
      If chkTap(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkTap(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkTap(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkTap(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkTap(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      ' Rigid tap sits at index 6, after both tool change lines, so the lines come out in that
      ' order.
      If chkTap(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
   End Sub

   ''' <summary>
   ''' This is the same rebuild as chkTap_CheckStateChanged, run on focus so txtDrillCode shows the
   ''' tapping block as soon as any tap box is reached.
   ''' </summary>
   Private Sub chkTap_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTap.Enter
      Dim Index As Short = chkTap.GetIndex(eventSender)

      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=TAPPING" & vbCrLf
      If chkTap(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkTap(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkTap(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkTap(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkTap(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      If chkTap(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
   End Sub

   ''' <summary>
   ''' Enter cycles through boxes 1 to 6 and back to 1, so the rigid tap box is part of the cycle.
   ''' An Index outside 1 to 6 moves nothing.
   ''' </summary>
   Private Sub chkTap_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkTap.KeyPress
      Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
      Dim Index As Short = chkTap.GetIndex(eventSender)

      If KeyAscii = System.Windows.Forms.Keys.Enter Then
         If Index = 1 Then chkTap(2).Focus()
         If Index = 2 Then chkTap(3).Focus()
         If Index = 3 Then chkTap(4).Focus()
         If Index = 4 Then chkTap(5).Focus()
         If Index = 5 Then chkTap(6).Focus()
         If Index = 6 Then chkTap(1).Focus()
      End If

      eventArgs.KeyChar = Chr(KeyAscii)
      If KeyAscii = 0 Then
         eventArgs.Handled = True
      End If
   End Sub

   ''' <summary>
   ''' This handler writes into txtMill3DCode, which it shares with chkSlice and chkUV. All three
   ''' groups map indices 1 to 5 to the same options, so only the OPERID value, here MILL_TOPO_CUT,
   ''' tells their blocks apart.
   ''' </summary>
   Private Sub chkTopo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopo.CheckStateChanged
      Dim Index As Short = chkTopo.GetIndex(eventSender)

      txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_TOPO_CUT" & vbCrLf
      If chkTopo(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkTopo(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkTopo(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkTopo(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkTopo(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
   End Sub

	''' <summary>
	''' The block is rebuilt on focus as well as on change, so tabbing or Enter cycling into this
	''' group replaces a slice or UV block with the topo block at once.
	''' </summary>
	Private Sub chkTopo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTopo.Enter
		Dim Index As Short = chkTopo.GetIndex(eventSender)

      txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_TOPO_CUT" & vbCrLf
      If chkTopo(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkTopo(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkTopo(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkTopo(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkTopo(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
   End Sub

   ''' <summary>
   ''' KeyDown fires before KeyPress, and nothing here sets Handled or SuppressKeyPress, so this
   ''' handler does not stop the key after moving focus.
   ''' </summary>
   Private Sub chkTopo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkTopo.KeyDown
      Dim KeyCode As Short = eventArgs.KeyCode
      ' KeyData \ &H10000 moves the modifier bits down: Shift (&H10000) gives 1, Control (&H20000)
      ' gives 2, Alt (&H40000) gives 4, and Shift+Control gives 3.
      Dim Shift As Short = eventArgs.KeyData \ &H10000
      Dim Index As Short = chkTopo.GetIndex(eventSender)

      ' This group reacts on KeyDown and compares KeyCode with 13, the value of Keys.Enter,
      ' instead of reading KeyAscii in KeyPress.
      If KeyCode = System.Windows.Forms.Keys.Enter Then
         If Index = 1 Then chkTopo(2).Focus()
         If Index = 2 Then chkTopo(3).Focus()
         If Index = 3 Then chkTopo(4).Focus()
         If Index = 4 Then chkTopo(5).Focus()
         ' Box 5 wraps back to box 1, as in the chkSlice cycle, so Enter never moves focus out of
         ' the topo group.
         If Index = 5 Then chkTopo(1).Focus()
      End If
   End Sub

   ''' <summary>
   ''' This handler writes the MILL_UV_CUT block into the shared txtMill3DCode. With no box checked,
   ''' the box holds three lines: separator, :OPERID=MILL_UV_CUT and :OPEREND.
   ''' </summary>
   Private Sub chkUV_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUV.CheckStateChanged
      Dim Index As Short = chkUV.GetIndex(eventSender)

      txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_UV_CUT" & vbCrLf
      If chkUV(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkUV(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkUV(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkUV(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkUV(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
   End Sub

   ''' <summary>
   ''' The block is rebuilt on focus, like the other Enter handlers. Keep its option lines identical
   ''' to chkUV_CheckStateChanged so the UV block reads the same however the group is reached.
   ''' </summary>
   Private Sub chkUV_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUV.Enter
      Dim Index As Short = chkUV.GetIndex(eventSender)

      txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_UV_CUT" & vbCrLf
      If chkUV(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkUV(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkUV(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkUV(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkUV(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
   End Sub

   ''' <summary>
   ''' This is the same KeyDown cycle as chkTopo_KeyDown over five boxes. KeyCode has the modifiers
   ''' removed, so Shift+Enter or Ctrl+Enter also advance focus.
   ''' </summary>
   Private Sub chkUV_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkUV.KeyDown
      Dim KeyCode As Short = eventArgs.KeyCode
      Dim Shift As Short = eventArgs.KeyData \ &H10000
      Dim Index As Short = chkUV.GetIndex(eventSender)

      If KeyCode = System.Windows.Forms.Keys.Enter Then '----- Enter
         If Index = 1 Then chkUV(2).Focus()
         If Index = 2 Then chkUV(3).Focus()
         If Index = 3 Then chkUV(4).Focus()
         If Index = 4 Then chkUV(5).Focus()
         If Index = 5 Then chkUV(1).Focus()
      End If
   End Sub

	''' <summary>
	''' Variable pecking uses the same five-option layout as high-speed pecking. In the block, only
	''' the line :OPERSUB=VARIABLE_PECKING differs. Boxes 1, 4 and 5 checked give seven lines:
	''' separator, OPERID, OPERSUB, abs inc, x tool change, y tool change and :OPEREND.
	''' </summary>
	Private Sub chkVarPeck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeck.CheckStateChanged
		Dim Index As Short = chkVarPeck.GetIndex(eventSender)

      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=VARIABLE_PECKING" & vbCrLf
      If chkVarPeck(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkVarPeck(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkVarPeck(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkVarPeck(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkVarPeck(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Entering this group overwrites any spot drill, tapping or high-speed pecking block in
	''' txtDrillCode. Keep its lines identical to chkVarPeck_CheckStateChanged.
	''' </summary>
	Private Sub chkVarPeck_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkVarPeck.Enter
		Dim Index As Short = chkVarPeck.GetIndex(eventSender)

      txtDrillCode.Text = "*-----------------------------------" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=VARIABLE_PECKING" & vbCrLf
      If chkVarPeck(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
      If chkVarPeck(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
      If chkVarPeck(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
      If chkVarPeck(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
      If chkVarPeck(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
      txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Enter cycles boxes 1 to 5 and back to 1. KeyChar goes back unchanged and Handled stays
	''' False, as in the other KeyPress handlers here.
	''' </summary>
	Private Sub chkVarPeck_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkVarPeck.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkVarPeck.GetIndex(eventSender)

		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			If Index = 1 Then chkVarPeck(2).Focus()
			If Index = 2 Then chkVarPeck(3).Focus()
			If Index = 3 Then chkVarPeck(4).Focus()
			If Index = 4 Then chkVarPeck(5).Focus()
			If Index = 5 Then chkVarPeck(1).Focus()
		End If
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

End Class
