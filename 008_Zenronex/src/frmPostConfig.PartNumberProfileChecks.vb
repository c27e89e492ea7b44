' Builds two text blocks on the form from the state of its check boxes. The first is a setup
' attribute block in txtSetupCode: a fixed header, then a label line and a default line for each
' checked field, then a fixed trailer. The second is a lathe profiling operation block in
' txtTurningCode, with one line for each checked profile box. Each handler rebuilds its whole
' block from scratch, so the text always reflects every box, not only the one that raised the
' event. The setup builder appears twice and assigns the form-level Setup string; both copies emit
' fields in the same order, so the result does not depend on which handler ran last. The key
' handlers move focus between controls.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
#End Region 

	''' <summary>
	''' Runs when focus arrives on the part number box. It first adjusts the part number text and
	''' the state of one button, and only then rebuilds the setup block, so the block already
	''' contains that adjusted text.
	''' </summary>
	Private Sub chkPartNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.Enter

		' With Option Strict Off, CheckState converts to Boolean. Unchecked (0) is False, while
		' Checked (1) and Indeterminate (2) are both True, so an indeterminate box is treated as
		' checked here and in every test below.
		If chkPartNumber.CheckState Then
			' cmdCode is a control array; element 116 is tied to the part number box and is
			' enabled only while that box counts as checked.
			cmdCode(116).Enabled = True
			' This runs when the checkbox gains focus, not when it is toggled. Each time focus
			' arrives, the text box gets "1" if the box is checked and it is empty, or is emptied
			' if not. A part number typed earlier is kept while the box is checked.
			If txtPartNumber.Text = "" Then txtPartNumber.Text = "1"
		Else
			cmdCode(116).Enabled = False
			' Clearing the text whenever the box is unchecked means a part number typed earlier is
			' lost as soon as focus returns to the unchecked box.
			txtPartNumber.Text = ""
		End If

		' Setup is reassigned here, not appended to, so the previous block is discarded. The
		' separator line and the four header lines are always written, whatever is checked.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each checked box adds exactly two lines: ATTRLIST with a fixed label, then ATTRLISTDEF
		' with the matching text box content copied verbatim. For example, with only program
		' number ("100") and part number ("1") checked, the block is 12 lines: separator, four
		' header lines, two pairs and three trailer lines.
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
        ' The labels follow their own naming, not the control names: Rear1 Z and X become "z
        ' preset" and "x preset", while Front1 Z and X become "w preset" and "u preset". The
        ' second copy of this builder must keep the same mapping.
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
        ' The second rear and front turrets repeat the first set of presets with a "rear2" or
        ' "front2" prefix on each label. The front ones again use w and u instead of z and x.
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
        If chkMaxrpm.CheckState Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        End If
        ' The part number pair uses the text set at the top of this method. If the box has just
        ' gained focus checked and empty, the default line reads "1".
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
		' The three closing lines are appended even when no box is checked. In that case the block
		' holds only the header and trailer, with no ATTRLIST entries between them.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The whole text box content is replaced, so any manual edit made in txtSetupCode is
		' overwritten each time this handler runs.
		txtSetupCode.Text = Setup

	End Sub

	Private Sub chkPartNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartNumber.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 shifts the modifier bits of KeyData down. Holding Shift
		' gives 1, Ctrl gives 2 and Alt gives 4, and combinations add up; for example, Ctrl+Shift
		' gives 3.
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		' Only the Up and Down arrow keys move focus to txtPartNumber. All other keys are left to the
		' checkbox.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtPartNumber.Focus()
		End If
	End Sub

	''' <summary>
	''' Pressing Enter on the part number box moves focus to the part name box. Every other key
	''' passes through unchanged.
	''' </summary>
	Private Sub chkPartNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartNumber.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		' Keys.Return has the value 13, which equals the carriage return character code. Comparing
		' it with the Asc value of the typed character therefore matches the Enter key.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkPartName.Focus()
		End If

		' The character is written back unchanged. Nothing in this method sets KeyAscii to 0, so
		' Handled becomes True only when the incoming character is itself NUL.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub


	''' <summary>
	''' Fires for any box in the chkProfile control array. Rather than acting on the box that
	''' changed, it rescans boxes 1 to 16 and regenerates the whole operation block.
	''' </summary>
	Private Sub chkProfile_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.CheckStateChanged
		Dim Index As Short = chkProfile.GetIndex(eventSender)

		' Each step reassigns txtTurningCode.Text, building the block in place. The first
		' assignment discards any earlier content.
		txtTurningCode.Text = "*-----------------------------------" & vbCrLf
		txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_PROFILING" & vbCrLf

		' Boxes are tested in index order, so the OPERLIST lines always appear in order 1 to 16.
		' For example, with only boxes 4 and 7 checked, the block is five lines: separator,
		' OPERID, coolant, tool offset, OPEREND. A box at index 0, if any, is never examined.
		If chkProfile(1).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		If chkProfile(2).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		If chkProfile(3).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkProfile(4).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkProfile(5).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
		If chkProfile(6).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		If chkProfile(7).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
		If chkProfile(8).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		If chkProfile(9).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		If chkProfile(10).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		If chkProfile(11).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkProfile(12).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		If chkProfile(13).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
		If chkProfile(14).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkProfile(15).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
		If chkProfile(16).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf

		' OPEREND is always appended, so an empty selection still yields a complete three-line
		' block.
		txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Produces exactly the same text as the check state handler above. Moving focus onto any
	''' profile box therefore refreshes the block too, and any change to the option list must be
	''' made in both places.
	''' </summary>
	Private Sub chkProfile_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.Enter
		Dim Index As Short = chkProfile.GetIndex(eventSender)

		txtTurningCode.Text = "*-----------------------------------" & vbCrLf
		txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_PROFILING" & vbCrLf

		If chkProfile(1).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		If chkProfile(2).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		If chkProfile(3).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkProfile(4).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkProfile(5).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
		If chkProfile(6).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		If chkProfile(7).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
		If chkProfile(8).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		If chkProfile(9).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		If chkProfile(10).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		If chkProfile(11).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkProfile(12).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		If chkProfile(13).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
		If chkProfile(14).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkProfile(15).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
		If chkProfile(16).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf

		txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Enter moves focus to the next profile box in index order, so a user can walk through all
	''' sixteen from the keyboard.
	''' </summary>
	Private Sub chkProfile_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProfile.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkProfile.GetIndex(eventSender)

		' Only indices 1 to 16 are handled. For any other index the key press changes nothing.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkProfile(2).Focus()
			If Index = 2 Then chkProfile(3).Focus()
			If Index = 3 Then chkProfile(4).Focus()
			If Index = 4 Then chkProfile(5).Focus()
			If Index = 5 Then chkProfile(6).Focus()
			If Index = 6 Then chkProfile(7).Focus()
			If Index = 7 Then chkProfile(8).Focus()
			If Index = 8 Then chkProfile(9).Focus()
			If Index = 9 Then chkProfile(10).Focus()
			If Index = 10 Then chkProfile(11).Focus()
			If Index = 11 Then chkProfile(12).Focus()
			If Index = 12 Then chkProfile(13).Focus()
			If Index = 13 Then chkProfile(14).Focus()
			If Index = 14 Then chkProfile(15).Focus()
			If Index = 15 Then chkProfile(16).Focus()
			' The last box wraps around to the first, so repeated Enter presses cycle through the
			' sixteen boxes indefinitely.
			If Index = 16 Then chkProfile(1).Focus()
		End If

		' As in the part number handler, the character is returned as received. Handled is set
		' only for an incoming NUL character.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Runs on every toggle of the programmer box, whether from the mouse, the keyboard or code
	''' that sets CheckState. It updates the button and the text, then rebuilds the setup block.
	''' </summary>
	Private Sub chkProgrammer_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.CheckStateChanged
		If chkProgrammer.CheckState Then
			' cmdCode(119) follows the checked state of the programmer box.
			cmdCode(119).Enabled = True
			' Both branches empty txtProgrammer, so any name typed before the toggle is discarded,
			' whether the box is being checked or unchecked.
			txtProgrammer.Text = ""
		Else
			cmdCode(119).Enabled = False
			txtProgrammer.Text = ""
		End If

		' Same builder as in the part number Enter handler: identical header, field order, label
		' strings and trailer. A field added to or renamed in one copy must be changed in the
		' other, or txtSetupCode will differ depending on which handler ran last.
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
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
		' Because txtProgrammer was just cleared, checking the box yields a programmer pair with
		' an empty ATTRLISTDEF line until the block is rebuilt after a name is typed.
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
		' The closing lines are always appended, so a selection with no fields still yields a
		' header-and-trailer block.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Replaces the whole content of txtSetupCode.
		txtSetupCode.Text = Setup

	End Sub

End Class
