' Turns the post configuration form's check boxes and text boxes into text blocks, and inserts
' code snippets into c. Every block except the setup one is rebuilt from scratch in both
' CheckStateChanged and Enter, so a block always matches the current state of every box rather
' than being patched. The setup block is rebuilt only when chkSetupProNum gains focus. Key
' handlers move focus on Enter to walk the user through related fields. cmdCode buttons pass a
' table entry through the clipboard into c.SelectedText and then store c.Text in a saved-section
' slot or the current section slot, while cmdSelect and cmdUnSelect set whole groups of boxes at
' once and so fire their CheckStateChanged handlers.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Refreshes button enable states and the whole setup attribute block when chkSetupProNum gains
	''' focus. Because it runs on Enter, its output reflects the boxes and text fields as they are
	''' at the moment focus arrives.
	''' </summary>
	Private Sub chkSetupProNum_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.Enter
		
		
		' CheckState is an enum tested as a Boolean under Option Strict Off. Unchecked (0) is
		' false, while Checked (1) and Indeterminate (2) both count as true. Every check-state
		' test in this file follows that rule.
		If chkSetupProNum.CheckState Then
			cmdCode(4).Enabled = True
			cmdCode(5).Enabled = True
		Else
			cmdCode(4).Enabled = False
			cmdCode(5).Enabled = False
		End If
		
		' cmdCode(114) follows chkProName alone, independent of the program-number box.
		If chkProName.CheckState Then
			cmdCode(114).Enabled = True
		Else
			cmdCode(114).Enabled = False
		End If
		
		
		' This must run before the block is built. With the box checked and the default empty, the
		' ATTRLISTDEF under "program number" below then reads "1"; a typed default is kept.
		If chkSetupProNum.CheckState Then
			If txtSetupProDefault.Text = "" Then txtSetupProDefault.Text = "1"
		Else
			txtSetupProDefault.Text = ""
		End If
		
		' Assignment rather than appending restarts Setup from the separator line, so each entry
		' discards the previous block. Entries then follow in this fixed order, whatever order the
		' boxes were checked in.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		' Each checked box adds an ATTRLIST label line and an ATTRLISTDEF line that carries its
		' text box verbatim, so an empty text box yields a bare ":ATTRLISTDEF=". Example: with
		' only chkSetupProNum and chkMaxrpm checked and txtMaxrpm holding "3000", the body between
		' ATTRTITLE and ATTRUSED is four lines: program number, its default, maximum rpm and 3000.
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
		
        ' The front Z boxes emit "w" labels and the front X boxes emit "u" labels. The label text,
        ' not the control name, is what lands in the block, so editing a label string changes the
        ' generated output.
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

        ' Labels differ from control names here too: chkPartName writes "job name",
        ' chkCustomerName writes "company name" and chkOperationNumber writes "operation
        ' description".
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
		
		' These closing lines are appended unconditionally, so with every box unchecked the block
		' is still emitted as header and footer with no ATTRLIST entries.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf

        ' Only here does the built text reach the screen. Setup still holds the same text after
        ' the handler returns.
        txtSetupCode.Text = Setup
	End Sub


	''' <summary>
	''' Up or Down arrow on the box jumps straight to txtSetupProDefault, the field that feeds the
	''' program number default.
	''' </summary>
	Private Sub chkSetupProNum_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupProNum.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData packs modifier flags above the key code (Shift &H10000, Control &H20000, Alt
        ' &H40000), so integer division by &H10000 leaves their sum. Example: Ctrl+Shift+Up is 38
        ' + &H30000, which gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtSetupProDefault.Focus()
        End If

    End Sub

	''' <summary>
	''' Enter moves focus on to chkProName.
	''' </summary>
	Private Sub chkSetupProNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupProNum.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Keys.Return is 13, the character code the Enter key produces, so comparing the key
        ' character against it works.
        If KeyAscii = System.Windows.Forms.Keys.Return Then chkProName.Focus()
        eventArgs.KeyChar = Chr(KeyAscii)
        ' The character was written back unchanged. A NUL character (code 0) is instead marked
        ' handled so the box does not act on it.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

	''' <summary>
	''' Overwrites txtMiscCode with one sign setting instead of appending, so whichever of chkSignI,
	''' chkSignX or chkSmallArc fired last owns that text box. Checked gives the "(-1)" form and
	''' unchecked gives 1.
	''' </summary>
	Private Sub chkSignI_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignI.CheckStateChanged
		If chkSignI.CheckState Then
			txtMiscCode.Text = ":C: SI=(-1)"
		Else
			txtMiscCode.Text = ":C: SI=1"
		End If
	End Sub
	
	''' <summary>
	''' Repeats the CheckStateChanged output on focus, so tabbing into the box shows its line even
	''' when nothing changed.
	''' </summary>
	Private Sub chkSignI_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignI.Enter
		If chkSignI.CheckState Then
			txtMiscCode.Text = ":C: SI=(-1)"
		Else
			txtMiscCode.Text = ":C: SI=1"
		End If
	End Sub

	''' <summary>
	''' Same pattern as chkSignI, for the SX setting.
	''' </summary>
	Private Sub chkSignX_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignX.CheckStateChanged
		If chkSignX.CheckState Then
			txtMiscCode.Text = ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":C: SX=1"
		End If
	End Sub
	
	Private Sub chkSignX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSignX.Enter
		If chkSignX.CheckState Then
			txtMiscCode.Text = ":C: SX=(-1)"
		Else
			txtMiscCode.Text = ":C: SX=1"
		End If
	End Sub
	
	''' <summary>
	''' txtArcRound is enabled only while the box is checked. Unlike the sign lines, this line ends
	''' with a line break.
	''' </summary>
	Private Sub chkSmallArc_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.CheckStateChanged
		If chkSmallArc.CheckState Then
			txtArcRound.Enabled = True
			txtMiscCode.Text = ":C: NO_SMALL_ARC=1" & vbCrLf
		Else
			txtArcRound.Enabled = False
			txtMiscCode.Text = ":C: NO_SMALL_ARC=0" & vbCrLf
		End If
	End Sub
	
	Private Sub chkSmallArc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.Enter
		If chkSmallArc.CheckState Then
			txtArcRound.Enabled = True
			txtMiscCode.Text = ":C: NO_SMALL_ARC=1" & vbCrLf
		Else
			txtArcRound.Enabled = False
			txtMiscCode.Text = ":C: NO_SMALL_ARC=0" & vbCrLf
		End If
	End Sub
	
	''' <summary>
	''' Enter advances to txtArcRound, but only when that box is visible.
	''' </summary>
	Private Sub chkSmallArc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSmallArc.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If txtArcRound.Visible Then txtArcRound.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
	''' <summary>
	''' Leaving a checked box pulls focus into txtArcRound, which the checked state has just
	''' enabled.
	''' </summary>
	Private Sub chkSmallArc_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSmallArc.Leave
		If chkSmallArc.CheckState Then txtArcRound.Focus()
	End Sub
	
	''' <summary>
	''' Clears and then appends, so txtHeaderCode ends up holding exactly one SPACE line plus its
	''' line break.
	''' </summary>
	Private Sub chkSpaces_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.CheckStateChanged
		
		
		txtHeaderCode.Text = ""
		If chkSpaces.CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=FALSE" & vbCrLf
		End If
		
	End Sub
	
	''' <summary>
	''' Mirrors CheckStateChanged so the header line is also shown on focus.
	''' </summary>
	Private Sub chkSpaces_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.Enter
		
		txtHeaderCode.Text = ""
		If chkSpaces.CheckState Then
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=TRUE" & vbCrLf
		Else
			txtHeaderCode.Text = txtHeaderCode.Text & ":SPACE=FALSE" & vbCrLf
		End If
		
	End Sub
	
	Private Sub chkSpaces_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSpaces.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = 25 Then

        End If
    End Sub
	
	Private Sub chkSpaces_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSpaces.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
	Private Sub chkSpaces_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSpaces.KeyUp
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = 24 Then

        End If
    End Sub
	
	Private Sub chkSpaces_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSpaces.Leave
		
	End Sub
	
	''' <summary>
	''' Rebuilds the block from scratch and consults only chkTail(1), whichever element of the array
	''' raised the event. Checked gives four lines (separator, OPERID=Tailstock, OPERLIST=tail
	''' stock, OPEREND) and unchecked gives three.
	''' </summary>
	Private Sub chkTail_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTail.CheckStateChanged
        Dim Index As Short = chkTail.GetIndex(eventSender)
		
		
		txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Tailstock" & vbCrLf
		If chkTail(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & vbCrLf
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Same output as CheckStateChanged, shown on focus.
	''' </summary>
	Private Sub chkTail_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTail.Enter
        Dim Index As Short = chkTail.GetIndex(eventSender)
		
		txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Tailstock" & vbCrLf
		If chkTail(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & vbCrLf
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Rebuilds the LATHE_THREADING block from all fifteen boxes on any change: one OPERLIST line
	''' per checked box, in index order 1 to 15, between the OPERID line and OPEREND. Example: with
	''' only boxes 3 and 10 checked, the body is "coolant" followed by "work coord".
	''' </summary>
	Private Sub chkThread_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkThread.CheckStateChanged
        Dim Index As Short = chkThread.GetIndex(eventSender)
		
		
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_THREADING" & vbCrLf
		If chkThread(1).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		If chkThread(2).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkThread(3).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkThread(4).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		If chkThread(5).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		If chkThread(6).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		If chkThread(7).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If chkThread(8).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If chkThread(9).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If chkThread(10).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkThread(11).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		If chkThread(12).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		If chkThread(13).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkThread(14).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		If chkThread(15).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Identical rebuild on focus, so entering any box in the array refreshes txtSpecialCode.
	''' </summary>
	Private Sub chkThread_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkThread.Enter
        Dim Index As Short = chkThread.GetIndex(eventSender)
		
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_THREADING" & vbCrLf
		If chkThread(1).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		If chkThread(2).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkThread(3).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkThread(4).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		If chkThread(5).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		If chkThread(6).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		If chkThread(7).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If chkThread(8).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If chkThread(9).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		If chkThread(10).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkThread(11).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		If chkThread(12).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		If chkThread(13).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkThread(14).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		If chkThread(15).CheckState Then txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Enter moves focus to the next box in the array and wraps from 15 back to 1, so index 7 goes
	''' to 8 and index 15 goes to 1. Indexes outside 1 to 15 move nothing.
	''' </summary>
	Private Sub chkThread_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkThread.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkThread.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then chkThread(2).Focus()
            If Index = 2 Then chkThread(3).Focus()
            If Index = 3 Then chkThread(4).Focus()
            If Index = 4 Then chkThread(5).Focus()
            If Index = 5 Then chkThread(6).Focus()
            If Index = 6 Then chkThread(7).Focus()
            If Index = 7 Then chkThread(8).Focus()
            If Index = 8 Then chkThread(9).Focus()
            If Index = 9 Then chkThread(10).Focus()
            If Index = 10 Then chkThread(11).Focus()
            If Index = 11 Then chkThread(12).Focus()
            If Index = 12 Then chkThread(13).Focus()
            If Index = 13 Then chkThread(14).Focus()
            If Index = 14 Then chkThread(15).Focus()
            If Index = 15 Then chkThread(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
	''' <summary>
	''' Inserts a snippet by way of the clipboard. The chosen text is placed on the clipboard, read
	''' back and assigned to c.SelectedText, and c.Text is then stored. Whatever the clipboard held
	''' before is replaced.
	''' </summary>
	Private Sub cmdCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCode.Click
        Dim Index As Short = cmdCode.GetIndex(eventSender)
		
		Dim i As Integer, n As Object
		
		
		' Buttons 74 and 75 wrap txtCode.Text: the table entry comes first, then that text, then
		' ">". Example: with txtCode holding "12", the inserted text is the entry followed by
		' "12>".
		If Index = 74 Or Index = 75 Then
			
			' optModal(1) picks the CModal table and any other state picks NonModal. Both tables
			' are indexed by the same button Index.
			If optModal(1).Checked = True Then
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(CModal(Index) + txtCode.Text + ">")
			Else
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(NonModal(Index) + txtCode.Text + ">")
			End If
			
			c.SelectedText = My.Computer.Clipboard.GetText
			
			' For a saved section, list entry i is stored in SavedSections(i - 32). For example,
			' entry 45 goes to slot 13. Entries above 200 match no pass of the loop and are not
			' stored.
			If (optSection(2).Checked = True) And (lstSectionList.SelectedIndex > 31) Then
				For i = 32 To 200
					n = i - 32
					If lstSectionList.SelectedIndex = i Then SavedSections(n) = c.Text
				Next 
			Else
				' In every other case, including optSection(2) checked with a list selection of 31
				' or below, the full text goes to SectionNumber(SectionCount).
				SectionNumber(SectionCount) = c.Text
			End If
			
		ElseIf Index = 113 Then 

			' Button 113 inserts a sequence-number template chosen by optSeq(5) or optSeq(6); if
			' both are checked, optSeq(6) wins because it is set last. If neither is checked, the
			' clipboard is left untouched and whatever it already holds is inserted.
			If optSeq(5).Checked = True Then
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText("N<%:TOOL>")
			End If
			
			If optSeq(6).Checked = True Then
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText("N<%:CALC_CHANGE_TOOL>")
			End If
			
			c.SelectedText = My.Computer.Clipboard.GetText
			
			' Same storage rule as for buttons 74 and 75.
			If (optSection(2).Checked = True) And (lstSectionList.SelectedIndex > 31) Then
				For i = 32 To 200
					n = i - 32
					If lstSectionList.SelectedIndex = i Then SavedSections(n) = c.Text
				Next 
			Else
				SectionNumber(SectionCount) = c.Text
			End If

		Else
			
			' Every other button inserts its table entry as it is, from CModal or NonModal
			' depending on optModal(1).
			If optModal(1).Checked = True Then
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(CModal(Index))
			Else
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(NonModal(Index))
			End If
			
			c.SelectedText = My.Computer.Clipboard.GetText
			
			If (optSection(2).Checked = True) And (lstSectionList.SelectedIndex > 31) Then
				For i = 32 To 200
					n = i - 32
					If lstSectionList.SelectedIndex = i Then SavedSections(n) = c.Text
				Next 
			Else
				SectionNumber(SectionCount) = c.Text
			End If
		End If
	End Sub
	
	''' <summary>
	''' Empties c and the current SectionNumber slot only. SavedSections entries are not touched, so
	''' a saved section keeps its stored text.
	''' </summary>
	Private Sub cmdCodeClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCodeClear.Click
		c.Text = ""
		SectionNumber(SectionCount) = ""
	End Sub
	
	''' <summary>
	''' Each button checks a whole group. Button 1 covers chkProfile 1-16, chkRough 1-17 and chkMisc
	''' 1-15. Button 2 covers chkDrill 1-16 plus chkThread, chkGroove and chkCutoff 1-15. Button 3
	''' covers chkBar 1-15 and chkTail(1), and any other Index does nothing.
	''' </summary>
	Private Sub cmdSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelect.Click
        Dim Index As Short = cmdSelect.GetIndex(eventSender)
		
		Dim n As Integer
		
		If Index = 1 Then
			
			For n = 1 To 16
				chkProfile(n).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
			For n = 1 To 17
				chkRough(n).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
			For n = 1 To 15
				chkMisc(n).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
		End If
		
		If Index = 2 Then
			
			For n = 1 To 16
				chkDrill(n).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
			For n = 1 To 15
                ' Each box whose state actually changes raises CheckStateChanged, so chkThread's
                ' block is rebuilt up to fifteen times here and ends with all fifteen entries
                ' listed.
                chkThread(n).CheckState = System.Windows.Forms.CheckState.Checked
                chkGroove(n).CheckState = System.Windows.Forms.CheckState.Checked
				chkCutoff(n).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
		End If
		
		If Index = 3 Then
			
			For n = 1 To 15
				chkBar(n).CheckState = System.Windows.Forms.CheckState.Checked
			Next 
			' Checking chkTail(1) also raises its CheckStateChanged, which adds the tail stock
			' entry to txtOptionalCode.
			chkTail(1).CheckState = System.Windows.Forms.CheckState.Checked
		End If
		
	End Sub
	
	
	''' <summary>
	''' Mirrors cmdSelect_Click with Unchecked, over the same groups and ranges. Unchecking the
	''' thread and tail boxes likewise rebuilds their blocks through CheckStateChanged, leaving the
	''' OPERID and OPEREND lines with no entries.
	''' </summary>
	Private Sub cmdUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnSelect.Click
        Dim Index As Short = cmdUnSelect.GetIndex(eventSender)
		
		Dim n As Integer
		
		If Index = 1 Then
			
			For n = 1 To 16
				chkProfile(n).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
			For n = 1 To 17
				chkRough(n).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
			For n = 1 To 15
				chkMisc(n).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
		End If
		
		If Index = 2 Then
			
			For n = 1 To 16
				chkDrill(n).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
			For n = 1 To 15
                chkThread(n).CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGroove(n).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCutoff(n).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
		End If
		
		If Index = 3 Then
			
			For n = 1 To 15
				chkBar(n).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next 
			chkTail(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
	End Sub
End Class
