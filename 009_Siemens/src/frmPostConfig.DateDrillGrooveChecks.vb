' Builds preview text for a post-processor configuration form from its check boxes and shows it in
' three preview text boxes. The date handlers rebuild a setup attribute block in txtSetupCode. The
' drill and groove handlers rebuild an operation block in txtSpecialCode. The dual-spindle and
' integer-format handlers rewrite the header lines in txtHeaderCode. Each CheckStateChanged
' handler and its matching Enter handler produce the same text, so the preview updates both when a
' box is toggled and when it only takes focus. The KeyPress handlers move focus to another control
' when Return is pressed.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds the whole setup attribute block whenever the date box changes. It also enables or
	''' disables cmdCode(121) to match the box's state.
	''' </summary>
	Private Sub chkDate_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.CheckStateChanged
		' Any state other than Unchecked counts as checked here, so Indeterminate behaves like
		' Checked in this test and in every other test below.
		If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(121).Enabled = True
			' The date text is cleared on both branches. When the box has just been checked, the
			' date entry written further down therefore always gets an empty default.
			txtDate.Text = ""
		Else
			cmdCode(121).Enabled = False
			txtDate.Text = ""
		End If
		
		' This assignment starts Setup afresh with the separator line, so any text from a previous
		' rebuild is discarded rather than appended to.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each checked option adds an ATTRLIST and ATTRLISTDEF pair in this fixed code order,
		' whatever order the boxes were clicked in. For example, if only chkSetupProNum is checked
		' and txtSetupProDefault holds 1000, the block gets ":ATTRLIST=program number" followed by
		' ":ATTRLISTDEF=1000".
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			' The default is the text box content as typed. If that box is empty, the line ends
			' right after the equals sign.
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
		' This reads txtDate after it was cleared at the top of this handler. The date entry
		' therefore carries an empty default until the text box is filled and the block is rebuilt
		' by another route.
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
		' These three closing lines are written even when no option is checked. The smallest
		' possible block is the separator, the five header lines and these three lines, with no
		' ATTRLIST entries.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The preview box is replaced as a whole. The text typed there by hand is lost on the next
		' rebuild.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Runs when the date box receives focus and produces the same setup block as the
	''' CheckStateChanged handler. Unlike that handler, it clears txtDate only when the box is
	''' unchecked, so a date already typed survives into the preview when the box is checked.
	''' </summary>
	Private Sub chkDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.Enter
		If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(121).Enabled = True
		Else
			' cmdCode(121) follows the box state in both handlers, so focusing the box can never
			' leave the button enabled while the box is unchecked.
			cmdCode(121).Enabled = False
			txtDate.Text = ""
		End If
		
		' This block repeats the one in chkDate_CheckStateChanged line for line. Both copies must
		' be changed together, or focusing the box and toggling it will show different previews.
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
	''' Runs for raw key presses on the date box, before any KeyPress event.
	''' </summary>
	Private Sub chkDate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkDate.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Only the Up and Down arrows send focus to the date text box. Every other key is left alone.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtDate.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Pressing Return on the date box moves focus to chkStartSync. That box's entry, starting sync
	''' number, comes right after date in the setup block, so focus follows the block order.
	''' </summary>
	Private Sub chkDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDate.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Keys.Return has the value 13, which is the character code a KeyPress event reports for
		' the Enter key. This is why the comparison with the character code works.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkStartSync.Focus()
		End If
		' Writing the code back leaves the typed character unchanged here. A zero code marks the
		' key as handled so the box takes no action on it.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Pressing Return on the debug box moves focus to the lathe tools combo box. Every other key
	''' passes through unchanged.
	''' </summary>
	Private Sub chkDebug_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDebug.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			cboLatheTools.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the LATHE_DRILLING operation block from all sixteen drill boxes each time any one
	''' of them changes. Index identifies the box that fired, but the output does not depend on it.
	''' </summary>
	Private Sub chkDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.CheckStateChanged
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		' txtSpecialCode is also written by the groove handlers. The box shows whichever operation
		' group was changed or focused last, and the assignment here replaces its previous
		' content.
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_DRILLING" & vbCrLf
		' Each checked box adds one OPERLIST line, in index order from 1 to 16. For example, with
		' boxes 3 and 9 checked, the block is the separator, the OPERID line, ":OPERLIST=coolant",
		' ":OPERLIST=tapping cycle" and ":OPEREND".
		If chkDrill(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkDrill(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkDrill(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkDrill(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkDrill(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkDrill(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkDrill(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkDrill(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkDrill(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tapping cycle" & vbCrLf
		End If
		If chkDrill(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkDrill(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkDrill(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkDrill(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkDrill(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkDrill(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkDrill(16).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' The end marker is always written, so with no drill box checked the block holds only the
		' separator, OPERID and OPEREND lines.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Runs when any drill box receives focus and produces the same block as the CheckStateChanged
	''' handler. Merely tabbing into the group therefore shows the drilling preview, replacing a
	''' grooving preview.
	''' </summary>
	Private Sub chkDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.Enter
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_DRILLING" & vbCrLf
		If chkDrill(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkDrill(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkDrill(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkDrill(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkDrill(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkDrill(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkDrill(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkDrill(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkDrill(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tapping cycle" & vbCrLf
		End If
		If chkDrill(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkDrill(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkDrill(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkDrill(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkDrill(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkDrill(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkDrill(16).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Pressing Return on a drill box moves focus to the box with the next index, so Return walks
	''' through the group in the same order as the OPERLIST lines.
	''' </summary>
	Private Sub chkDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDrill.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' The tests are separate If statements, not ElseIf. Only one can match, because
			' focusing another box does not change Index. An index outside 1 to 16 matches none of
			' them, and focus stays where it is.
			If Index = 1 Then
				chkDrill(2).Focus()
			End If
			If Index = 2 Then
				chkDrill(3).Focus()
			End If
			If Index = 3 Then
				chkDrill(4).Focus()
			End If
			If Index = 4 Then
				chkDrill(5).Focus()
			End If
			If Index = 5 Then
				chkDrill(6).Focus()
			End If
			If Index = 6 Then
				chkDrill(7).Focus()
			End If
			If Index = 7 Then
				chkDrill(8).Focus()
			End If
			If Index = 8 Then
				chkDrill(9).Focus()
			End If
			If Index = 9 Then
				chkDrill(10).Focus()
			End If
			If Index = 10 Then
				chkDrill(11).Focus()
			End If
			If Index = 11 Then
				chkDrill(12).Focus()
			End If
			If Index = 12 Then
				chkDrill(13).Focus()
			End If
			If Index = 13 Then
				chkDrill(14).Focus()
			End If
			If Index = 14 Then
				chkDrill(15).Focus()
			End If
			If Index = 15 Then
				chkDrill(16).Focus()
			End If
			' The last box wraps around to the first, so repeated Return presses cycle through the
			' group without leaving it.
			If Index = 16 Then
				chkDrill(1).Focus()
			End If
		End If
		' The typed character is written back unchanged. A zero code would mark the key as
		' handled.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The whole header preview is replaced with a single DUAL_SPINDLE line, TRUE when the box is
	''' checked or indeterminate and FALSE otherwise.
	''' </summary>
	Private Sub chkDualSpindle_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDualSpindle.CheckStateChanged
		If chkDualSpindle.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			' txtHeaderCode is shared with the integer-format handlers, so the INT_LEADING and
			' INT_TRAILING lines shown there are wiped by this assignment.
			txtHeaderCode.Text = ":DUAL_SPINDLE=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = ":DUAL_SPINDLE=FALSE" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Focusing the box gives the same header line as toggling it.
	''' </summary>
	Private Sub chkDualSpindle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDualSpindle.Enter
		If chkDualSpindle.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = ":DUAL_SPINDLE=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = ":DUAL_SPINDLE=FALSE" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Pressing Return on the dual-spindle box moves focus to txtMaxLine.
	''' </summary>
	Private Sub chkDualSpindle_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDualSpindle.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			txtMaxLine.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the LATHE_GROOVING operation block from all fifteen groove boxes and overwrites
	''' txtSpecialCode, just as the drill handlers do for drilling.
	''' </summary>
	Private Sub chkGroove_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGroove.CheckStateChanged
		Dim Index As Short = chkGroove.GetIndex(eventSender)
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_GROOVING" & vbCrLf
		If chkGroove(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkGroove(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkGroove(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkGroove(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkGroove(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkGroove(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkGroove(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkGroove(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		' The groove group has no tapping cycle entry. From index 9 on, the groove indices are
		' therefore one lower than the drill indices for the same option: parts catcher is groove
		' 9 but drill 10.
		If chkGroove(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkGroove(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkGroove(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkGroove(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkGroove(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkGroove(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkGroove(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' Written unconditionally, so an empty selection still yields a well-formed block with no
		' OPERLIST lines.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Focusing a groove box produces the same block as toggling one. Both copies must be kept in
	''' step.
	''' </summary>
	Private Sub chkGroove_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGroove.Enter
		Dim Index As Short = chkGroove.GetIndex(eventSender)
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_GROOVING" & vbCrLf
		If chkGroove(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkGroove(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkGroove(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkGroove(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkGroove(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkGroove(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkGroove(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkGroove(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkGroove(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkGroove(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkGroove(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkGroove(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkGroove(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkGroove(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkGroove(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Pressing Return moves focus to the next groove box in index order.
	''' </summary>
	Private Sub chkGroove_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkGroove.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkGroove.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkGroove(2).Focus()
			End If
			If Index = 2 Then
				chkGroove(3).Focus()
			End If
			If Index = 3 Then
				chkGroove(4).Focus()
			End If
			If Index = 4 Then
				chkGroove(5).Focus()
			End If
			If Index = 5 Then
				chkGroove(6).Focus()
			End If
			If Index = 6 Then
				chkGroove(7).Focus()
			End If
			If Index = 7 Then
				chkGroove(8).Focus()
			End If
			If Index = 8 Then
				chkGroove(9).Focus()
			End If
			If Index = 9 Then
				chkGroove(10).Focus()
			End If
			If Index = 10 Then
				chkGroove(11).Focus()
			End If
			If Index = 11 Then
				chkGroove(12).Focus()
			End If
			If Index = 12 Then
				chkGroove(13).Focus()
			End If
			If Index = 13 Then
				chkGroove(14).Focus()
			End If
			If Index = 14 Then
				chkGroove(15).Focus()
			End If
			' The group has fifteen boxes, so the wrap back to the first box happens at 15 here,
			' not at 16 as in the drill group.
			If Index = 15 Then
				chkGroove(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the two integer-format header lines from both boxes, whichever box fired.
	''' </summary>
	Private Sub chkIntFormat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.CheckStateChanged
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		' While the form shows the Help cursor, the handler leaves the header preview as it is.
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then Exit Sub
		' The preview is cleared first and then appended to, so the result holds exactly the two
		' INT lines, and any DUAL_SPINDLE line is removed.
		txtHeaderCode.Text = ""
		' Each box always yields one line, TRUE or FALSE. For example, box 1 checked and box 2
		' unchecked gives ":INT_LEADING=TRUE" and then ":INT_TRAILING=FALSE".
		If chkIntFormat(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=FALSE" & vbCrLf
		End If
		If chkIntFormat(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=FALSE" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Focusing either box produces the same two lines, subject to the same Help-cursor exit.
	''' </summary>
	Private Sub chkIntFormat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.Enter
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then Exit Sub
		txtHeaderCode.Text = ""
		If chkIntFormat(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=FALSE" & vbCrLf
		End If
		If chkIntFormat(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=FALSE" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Pressing Return toggles focus between the two integer-format boxes.
	''' </summary>
	Private Sub chkIntFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkIntFormat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkIntFormat.GetIndex(eventSender)
		' Under the Help cursor, the focus move is skipped, but the character is still written
		' back below.
		If Me.Cursor IsNot System.Windows.Forms.Cursors.Help Then
			If KeyAscii = System.Windows.Forms.Keys.Return Then
				If Index = 1 Then
					chkIntFormat(2).Focus()
				End If
				If Index = 2 Then
					chkIntFormat(1).Focus()
				End If
			End If
		End If
		' The typed character is restored unchanged. A zero code marks the key as handled.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
