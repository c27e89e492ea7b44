' Rebuilds two text blocks of setup and turning definitions from the form's check boxes and text
' boxes, and moves keyboard focus between those controls. The setup handlers here (part number,
' programmer, program id) set their paired button and default text first, then rebuild the whole
' form-level Setup string from every setup box and copy it into txtSetupCode. The profile handlers
' rebuild the LATHE_PROFILING operation block in txtTurningCode from all sixteen chkProfile boxes.
' Every rebuild starts from scratch, so the last handler to run decides both texts. KeyPress
' handlers move focus on Return, and KeyDown handlers send Up and Down into the paired text box.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every time this box gains focus, the part number default is set: "1" in an empty box when
	''' ticked, empty when not. That happens before the rebuild below, so a typed part number is
	''' kept in the part number line.
	''' </summary>
	Private Sub chkPartNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.Enter
		' CheckState is an enum, and with Option Strict Off the If converts it to Boolean:
		' Unchecked (0) is false, while both Checked (1) and Indeterminate (2) count as ticked.
		' Every check box test in this file works the same way.
		If chkPartNumber.CheckState Then
			' The button at index 116 of the cmdCode array is enabled only while the part number
			' box is ticked, and disabled otherwise.
			cmdCode(116).Enabled = True
			If txtPartNumber.Text = "" Then txtPartNumber.Text = "1"
		Else
			cmdCode(116).Enabled = False
			txtPartNumber.Text = ""
		End If
        ' Setup is reassigned here rather than appended to, so the block is rebuilt from scratch
        ' from every setup check box and text box, not just this one. txtSetupCode therefore
        ' always mirrors the current state of all of them.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup + ":ATTRNAME=setup" + vbCrLf
        Setup = Setup + ":ATTRTYPE=LIST" + vbCrLf
        Setup = Setup + ":ATTRSEL=N" + vbCrLf
        Setup = Setup + ":ATTRTITLE=Setup" + vbCrLf
        ' Each ticked box adds a pair of lines: an ATTRLIST name, then an ATTRLISTDEF holding its
        ' text box value exactly as typed. An unticked box adds nothing. An empty text box gives a
        ' bare "ATTRLISTDEF=" line. The pairs always come out in this fixed order, whatever order
        ' the boxes were clicked in.
        If chkSetupProNum.CheckState Then
            Setup = Setup + ":ATTRLIST=program number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupProDefault.Text + vbCrLf
        End If
        If chkProName.CheckState Then
            Setup = Setup + ":ATTRLIST=program id" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProName.Text + vbCrLf
        End If
        If chkSetupMat.CheckState Then
            Setup = Setup + ":ATTRLIST=material" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupMatDefault.Text + vbCrLf
        End If
        If chkCoord.CheckState Then
            Setup = Setup + ":ATTRLIST=chord length" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCoord.Text + vbCrLf
        End If
        If chkZPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=z preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtZPreset.Text + vbCrLf
        End If
        If chkXPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=x preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtXPreset.Text + vbCrLf
        End If
        If chkWPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=w preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtWPreset.Text + vbCrLf
        End If
        If chkUPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=u preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtUPreset.Text + vbCrLf
        End If
        If chkMaxrpm.CheckState Then
            Setup = Setup + ":ATTRLIST=maximum rpm" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtMaxrpm.Text + vbCrLf
        End If
        ' Example: only this box ticked, with txtPartNumber holding "1". The block is then ten
        ' CRLF-ended lines: the separator, the four header lines, "ATTRLIST=part number",
        ' "ATTRLISTDEF=1", and the three closing lines.
        If chkPartNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=part number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartNumber.Text + vbCrLf
        End If
        If chkPartName.CheckState Then
            Setup = Setup + ":ATTRLIST=job name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartName.Text + vbCrLf
        End If
        If chkCustomerName.CheckState Then
            Setup = Setup + ":ATTRLIST=company name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCustomerName.Text + vbCrLf
        End If
        If chkProgrammer.CheckState Then
            Setup = Setup + ":ATTRLIST=programmer" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProgrammer.Text + vbCrLf
        End If
        If chkOperationNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=operation description" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtOperationNumber.Text + vbCrLf
        End If
        If chkDate.CheckState Then
            Setup = Setup + ":ATTRLIST=date" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtDate.Text + vbCrLf
        End If
        If chkStartSync.CheckState Then
            Setup = Setup + ":ATTRLIST=starting sync number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtStartSync.Text + vbCrLf
        End If
        If chkRevision.CheckState Then
            Setup = Setup + ":ATTRLIST=revision" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtRevision.Text + vbCrLf
        End If
        ' The three closing lines are written unconditionally. With no box ticked, the block is
        ' still eight lines: the separator, four header lines and these three.
        Setup = Setup + ":ATTRUSED=1" + vbCrLf
        Setup = Setup + ":ATTRDEFAULT=1" + vbCrLf
        Setup = Setup + ":ATTREND" + vbCrLf

        ' The finished string is assigned once, so txtSetupCode changes in a single step. The same
        ' string also stays in Setup for other code in the form.
        txtSetupCode.Text = Setup
    End Sub
	
	''' <summary>
	''' Key handling for the part number box: Up and Down send focus to its text box.
	''' </summary>
	Private Sub chkPartNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartNumber.KeyDown
		' With Option Strict Off, the Keys value is narrowed to Short implicitly. Up is 38 and
		' Down is 40, which fits easily.
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData carries the modifier flags above bit 16, and integer division by &H10000 moves
		' them down: Shift+Up gives 1, Ctrl+Up gives 2, Alt+Up gives 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' A modifier does not change KeyCode, so Shift+Up also moves focus.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtPartNumber.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Return moves focus from the part number box on to the part name box. Any other key is passed
	''' back unchanged.
	''' </summary>
	Private Sub chkPartNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartNumber.KeyPress
		' Asc gives the character code. The Enter key produces carriage return, code 13, which
		' equals Keys.Return, so comparing a character code with a Keys value works here.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkPartName.Focus()
		End If
		' KeyChar is written back from KeyAscii, which nothing above changes, so the character
		' reaches the check box as it was.
		eventArgs.KeyChar = Chr(KeyAscii)
		' A code of 0 marks the key as consumed, so the check box does not act on it.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Handles every member of the chkProfile control array. Index identifies the sender, but the
	''' rebuild below reads all sixteen boxes, so a change to any one of them regenerates the whole
	''' operation block.
	''' </summary>
	Private Sub chkProfile_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.CheckStateChanged
		Dim Index As Short = chkProfile.GetIndex(eventSender)
		' The block is built directly in txtTurningCode: each assignment rewrites the box with the
		' text so far plus one line. It starts with the separator and the OPERID line, then adds
		' one OPERLIST line per ticked box in index order 1 to 16. Example: with only boxes 4 and
		' 6 ticked, it reads separator, OPERID, "OPERLIST=coolant", "OPERLIST=direct rpm",
		' OPEREND.
		txtTurningCode.Text = "*-----------------------------------" & vbCrLf
		txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_PROFILING" & vbCrLf
		' Reading starts at index 1, so an array member at index 0 would not affect the output.
		If chkProfile(1).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkProfile(2).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		End If
		If chkProfile(3).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkProfile(4).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkProfile(5).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkProfile(6).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkProfile(7).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkProfile(8).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkProfile(9).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkProfile(10).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkProfile(11).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkProfile(12).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkProfile(13).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkProfile(14).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkProfile(15).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkProfile(16).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' OPEREND always closes the block. With nothing ticked, the block is three lines:
		' separator, OPERID and OPEREND.
		txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Runs the same rebuild as the CheckStateChanged handler, but on focus, so tabbing into any
	''' profile box refreshes txtTurningCode even without a change. The two copies have to be
	''' changed together or the text will depend on which event fired last.
	''' </summary>
	Private Sub chkProfile_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProfile.Enter
		Dim Index As Short = chkProfile.GetIndex(eventSender)
		txtTurningCode.Text = "*-----------------------------------" & vbCrLf
		txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_PROFILING" & vbCrLf
		If chkProfile(1).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If chkProfile(2).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		End If
		If chkProfile(3).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkProfile(4).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkProfile(5).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If chkProfile(6).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If chkProfile(7).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If chkProfile(8).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If chkProfile(9).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If chkProfile(10).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If chkProfile(11).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If chkProfile(12).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If chkProfile(13).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If chkProfile(14).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkProfile(15).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If chkProfile(16).CheckState Then
			txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Return walks focus through the profile array in index order. For example, Index 7 sends
	''' focus to chkProfile(8).
	''' </summary>
	Private Sub chkProfile_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProfile.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkProfile.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' These are separate If blocks rather than ElseIf, but Index does not change inside
			' them, so at most one matches and focus moves exactly one step.
			If Index = 1 Then
				chkProfile(2).Focus()
			End If
			If Index = 2 Then
				chkProfile(3).Focus()
			End If
			If Index = 3 Then
				chkProfile(4).Focus()
			End If
			If Index = 4 Then
				chkProfile(5).Focus()
			End If
			If Index = 5 Then
				chkProfile(6).Focus()
			End If
			If Index = 6 Then
				chkProfile(7).Focus()
			End If
			If Index = 7 Then
				chkProfile(8).Focus()
			End If
			If Index = 8 Then
				chkProfile(9).Focus()
			End If
			If Index = 9 Then
				chkProfile(10).Focus()
			End If
			If Index = 10 Then
				chkProfile(11).Focus()
			End If
			If Index = 11 Then
				chkProfile(12).Focus()
			End If
			If Index = 12 Then
				chkProfile(13).Focus()
			End If
			If Index = 13 Then
				chkProfile(14).Focus()
			End If
			If Index = 14 Then
				chkProfile(15).Focus()
			End If
			If Index = 15 Then
				chkProfile(16).Focus()
			End If
			' The last box wraps round to the first, so Return cycles through all sixteen
			' endlessly and never leaves the group.
			If Index = 16 Then
				chkProfile(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Ticking and unticking both empty txtProgrammer. So right after a toggle, the programmer line
	''' written below has an empty default. The part number and program id handlers behave
	''' differently: they put "1" in their boxes when ticked.
	''' </summary>
	Private Sub chkProgrammer_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.CheckStateChanged
		If chkProgrammer.CheckState Then
			' The button at index 119 follows the programmer tick, just as 116 follows the part
			' number tick.
			cmdCode(119).Enabled = True
			txtProgrammer.Text = ""
		Else
			cmdCode(119).Enabled = False
			txtProgrammer.Text = ""
		End If
        ' This is the same full rebuild as in the other setup handlers. Adding a new setup field
        ' means adding it to every copy, or the field will appear or disappear depending on which
        ' handler ran last.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup + ":ATTRNAME=setup" + vbCrLf
        Setup = Setup + ":ATTRTYPE=LIST" + vbCrLf
        Setup = Setup + ":ATTRSEL=N" + vbCrLf
        Setup = Setup + ":ATTRTITLE=Setup" + vbCrLf
        If chkSetupProNum.CheckState Then
            Setup = Setup + ":ATTRLIST=program number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupProDefault.Text + vbCrLf
        End If
        If chkProName.CheckState Then
            Setup = Setup + ":ATTRLIST=program id" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProName.Text + vbCrLf
        End If
        If chkSetupMat.CheckState Then
            Setup = Setup + ":ATTRLIST=material" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupMatDefault.Text + vbCrLf
        End If
        If chkCoord.CheckState Then
            Setup = Setup + ":ATTRLIST=chord length" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCoord.Text + vbCrLf
        End If
        If chkZPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=z preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtZPreset.Text + vbCrLf
        End If
        If chkXPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=x preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtXPreset.Text + vbCrLf
        End If
        If chkWPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=w preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtWPreset.Text + vbCrLf
        End If
        If chkUPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=u preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtUPreset.Text + vbCrLf
        End If
        If chkMaxrpm.CheckState Then
            Setup = Setup + ":ATTRLIST=maximum rpm" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtMaxrpm.Text + vbCrLf
        End If
        If chkPartNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=part number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartNumber.Text + vbCrLf
        End If
        If chkPartName.CheckState Then
            Setup = Setup + ":ATTRLIST=job name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartName.Text + vbCrLf
        End If
        If chkCustomerName.CheckState Then
            Setup = Setup + ":ATTRLIST=company name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCustomerName.Text + vbCrLf
        End If
        ' Straight after this handler clears txtProgrammer, a ticked programmer box gives
        ' "ATTRLIST=programmer" followed by a bare "ATTRLISTDEF=".
        If chkProgrammer.CheckState Then
            Setup = Setup + ":ATTRLIST=programmer" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProgrammer.Text + vbCrLf
        End If
        If chkOperationNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=operation description" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtOperationNumber.Text + vbCrLf
        End If
        If chkDate.CheckState Then
            Setup = Setup + ":ATTRLIST=date" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtDate.Text + vbCrLf
        End If
        If chkStartSync.CheckState Then
            Setup = Setup + ":ATTRLIST=starting sync number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtStartSync.Text + vbCrLf
        End If
        If chkRevision.CheckState Then
            Setup = Setup + ":ATTRLIST=revision" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtRevision.Text + vbCrLf
        End If
        Setup = Setup + ":ATTRUSED=1" + vbCrLf
        Setup = Setup + ":ATTRDEFAULT=1" + vbCrLf
        Setup = Setup + ":ATTREND" + vbCrLf

        txtSetupCode.Text = Setup
    End Sub
	
	''' <summary>
	''' Entering this box clears the programmer text before the rebuild only while it is unticked,
	''' so a typed programmer is kept in the programmer line.
	''' </summary>
	Private Sub chkProgrammer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.Enter
		' Ticked: only the button is enabled. Whatever is already in txtProgrammer goes into the
		' rebuild below untouched.
		If chkProgrammer.CheckState Then
			cmdCode(119).Enabled = True
		Else
			cmdCode(119).Enabled = False
			txtProgrammer.Text = ""
		End If
        ' Focus alone triggers this rebuild, so entering the box refreshes txtSetupCode with the
        ' latest typed values from every setup text box.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup + ":ATTRNAME=setup" + vbCrLf
        Setup = Setup + ":ATTRTYPE=LIST" + vbCrLf
        Setup = Setup + ":ATTRSEL=N" + vbCrLf
        Setup = Setup + ":ATTRTITLE=Setup" + vbCrLf
        If chkSetupProNum.CheckState Then
            Setup = Setup + ":ATTRLIST=program number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupProDefault.Text + vbCrLf
        End If
        If chkProName.CheckState Then
            Setup = Setup + ":ATTRLIST=program id" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProName.Text + vbCrLf
        End If
        If chkSetupMat.CheckState Then
            Setup = Setup + ":ATTRLIST=material" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupMatDefault.Text + vbCrLf
        End If
        If chkCoord.CheckState Then
            Setup = Setup + ":ATTRLIST=chord length" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCoord.Text + vbCrLf
        End If
        If chkZPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=z preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtZPreset.Text + vbCrLf
        End If
        If chkXPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=x preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtXPreset.Text + vbCrLf
        End If
        If chkWPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=w preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtWPreset.Text + vbCrLf
        End If
        If chkUPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=u preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtUPreset.Text + vbCrLf
        End If
        If chkMaxrpm.CheckState Then
            Setup = Setup + ":ATTRLIST=maximum rpm" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtMaxrpm.Text + vbCrLf
        End If
        If chkPartNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=part number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartNumber.Text + vbCrLf
        End If
        If chkPartName.CheckState Then
            Setup = Setup + ":ATTRLIST=job name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartName.Text + vbCrLf
        End If
        If chkCustomerName.CheckState Then
            Setup = Setup + ":ATTRLIST=company name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCustomerName.Text + vbCrLf
        End If
        If chkProgrammer.CheckState Then
            Setup = Setup + ":ATTRLIST=programmer" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProgrammer.Text + vbCrLf
        End If
        If chkOperationNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=operation description" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtOperationNumber.Text + vbCrLf
        End If
        If chkDate.CheckState Then
            Setup = Setup + ":ATTRLIST=date" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtDate.Text + vbCrLf
        End If
        If chkStartSync.CheckState Then
            Setup = Setup + ":ATTRLIST=starting sync number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtStartSync.Text + vbCrLf
        End If
        If chkRevision.CheckState Then
            Setup = Setup + ":ATTRLIST=revision" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtRevision.Text + vbCrLf
        End If
        Setup = Setup + ":ATTRUSED=1" + vbCrLf
        Setup = Setup + ":ATTRDEFAULT=1" + vbCrLf
        Setup = Setup + ":ATTREND" + vbCrLf

        txtSetupCode.Text = Setup
    End Sub
	
	''' <summary>
	''' Up and Down send focus into the programmer text box.
	''' </summary>
	Private Sub chkProgrammer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProgrammer.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Shift is worked out the same way as in the part number handler; the check below uses
		' only KeyCode.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtProgrammer.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Return jumps from the programmer box to the z preset box. That is not the next field in the
	''' written order, where operation description follows programmer.
	''' </summary>
	Private Sub chkProgrammer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProgrammer.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' This compares the character code 13 with Keys.Return, as in the other KeyPress handlers.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkZPreset.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Two separate If blocks test the same state. The first switches the button at index 114, and
	''' the second sets the default text.
	''' </summary>
	Private Sub chkProName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.CheckStateChanged
		If chkProName.CheckState Then
			cmdCode(114).Enabled = True
		Else
			cmdCode(114).Enabled = False
		End If
		' Ticking always overwrites txtProName with "1", even if text was already typed there.
		' Unticking empties it. So straight after ticking, the rebuild below writes
		' "ATTRLISTDEF=1" under "ATTRLIST=program id".
		If chkProName.CheckState Then
			txtProName.Text = "1"
		Else
			txtProName.Text = ""
		End If
        ' The rebuild runs after the default has been set, so the new program id value is already
        ' in the text when the block is built.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup + ":ATTRNAME=setup" + vbCrLf
        Setup = Setup + ":ATTRTYPE=LIST" + vbCrLf
        Setup = Setup + ":ATTRSEL=N" + vbCrLf
        Setup = Setup + ":ATTRTITLE=Setup" + vbCrLf
        If chkSetupProNum.CheckState Then
            Setup = Setup + ":ATTRLIST=program number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupProDefault.Text + vbCrLf
        End If
        If chkProName.CheckState Then
            Setup = Setup + ":ATTRLIST=program id" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProName.Text + vbCrLf
        End If
        If chkSetupMat.CheckState Then
            Setup = Setup + ":ATTRLIST=material" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtSetupMatDefault.Text + vbCrLf
        End If
        If chkCoord.CheckState Then
            Setup = Setup + ":ATTRLIST=chord length" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCoord.Text + vbCrLf
        End If
        If chkZPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=z preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtZPreset.Text + vbCrLf
        End If
        If chkXPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=x preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtXPreset.Text + vbCrLf
        End If
        If chkWPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=w preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtWPreset.Text + vbCrLf
        End If
        If chkUPreset.CheckState Then
            Setup = Setup + ":ATTRLIST=u preset" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtUPreset.Text + vbCrLf
        End If
        If chkMaxrpm.CheckState Then
            Setup = Setup + ":ATTRLIST=maximum rpm" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtMaxrpm.Text + vbCrLf
        End If
        If chkPartNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=part number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartNumber.Text + vbCrLf
        End If
        If chkPartName.CheckState Then
            Setup = Setup + ":ATTRLIST=job name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtPartName.Text + vbCrLf
        End If
        If chkCustomerName.CheckState Then
            Setup = Setup + ":ATTRLIST=company name" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtCustomerName.Text + vbCrLf
        End If
        If chkProgrammer.CheckState Then
            Setup = Setup + ":ATTRLIST=programmer" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtProgrammer.Text + vbCrLf
        End If
        If chkOperationNumber.CheckState Then
            Setup = Setup + ":ATTRLIST=operation description" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtOperationNumber.Text + vbCrLf
        End If
        If chkDate.CheckState Then
            Setup = Setup + ":ATTRLIST=date" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtDate.Text + vbCrLf
        End If
        If chkStartSync.CheckState Then
            Setup = Setup + ":ATTRLIST=starting sync number" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtStartSync.Text + vbCrLf
        End If
        If chkRevision.CheckState Then
            Setup = Setup + ":ATTRLIST=revision" + vbCrLf
            Setup = Setup + ":ATTRLISTDEF=" + txtRevision.Text + vbCrLf
        End If
        ' ATTRUSED and ATTRDEFAULT are fixed at 1 whatever boxes are ticked, and ATTREND is always
        ' the last line.
        Setup = Setup + ":ATTRUSED=1" + vbCrLf
        Setup = Setup + ":ATTRDEFAULT=1" + vbCrLf
        Setup = Setup + ":ATTREND" + vbCrLf

        txtSetupCode.Text = Setup
    End Sub
End Class
