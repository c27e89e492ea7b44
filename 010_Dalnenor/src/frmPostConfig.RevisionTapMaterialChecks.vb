' Event handlers for the revision, material, reverse-tapping and rough-cut check boxes, each
' rebuilding a block of configuration text and moving focus in response to keys. The setup
' handlers assemble the whole setup attribute block from every setup check box and its default
' text box, keep the result in the shared Setup string, and copy it to txtSetupCode. The chkRevTap
' and chkRough handlers rebuild the operation block in txtDrillCode or txtMill3DCode from the
' state of their control-array items. Each CheckStateChanged handler and its Enter twin produce
' the same text layout, so entering a box refreshes the block even when nothing was toggled. The
' key handlers only move focus between related controls.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Handles a toggle of the revision box: enables the cmdCode(124) button only while the box is
	''' checked, then regenerates the complete setup block. CheckState is tested as a Boolean, so
	''' Unchecked (0) is False while Checked and Indeterminate are both True.
	''' </summary>
	Private Sub chkRevision_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.CheckStateChanged
		If chkRevision.CheckState Then
			cmdCode(124).Enabled = True
			' The revision default is cleared in both branches, so after any toggle the revision
			' entry below is written with an empty ATTRLISTDEF value until the user types one.
			txtRevision.Text = ""
		Else
			cmdCode(124).Enabled = False
			txtRevision.Text = ""
		End If
		
		' The setup block is rebuilt from scratch on every call, using the current state of all
		' fourteen setup check boxes, not only this one. A header of five lines is followed by two
		' lines for each checked box, in this fixed order, and three closing lines. With only
		' material checked and defaulted to STEEL the block has 5 + 2 + 3 = 10 lines; with all
		' fourteen checked it has 5 + 28 + 3 = 36.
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
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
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
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If	
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If	
		' These closing lines are appended whether or not any box is checked, so an all-unchecked
		' form still yields a valid eight-line block with no ATTRLIST entries.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The block is built in the Setup string first and written to txtSetupCode only once at
		' the end; the Setup value stays available to other code in the form after this handler
		' returns.
		txtSetupCode.Text = Setup
	End Sub
	
	
	''' <summary>
	''' Runs when the revision box gains focus and refreshes the setup block without a toggle.
	''' Unlike the CheckStateChanged handler, it clears txtRevision only when the box is unchecked,
	''' so a revision typed while checked is kept and written into the block.
	''' </summary>
	Private Sub chkRevision_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.Enter
		If chkRevision.CheckState Then
			cmdCode(124).Enabled = True
		Else
			cmdCode(124).Enabled = False
			txtRevision.Text = ""
		End If
		
		' Same block layout and order as in the CheckStateChanged handler; a change to the entry
		' list or ordering has to be made in every setup handler to keep their output identical.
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
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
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
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If	
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If	
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Up and Down arrows on the revision box send focus to its default text box, letting the user
	''' move straight to editing the value.
	''' </summary>
	Private Sub chkRevision_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkRevision.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData carries the modifier keys in its upper 16 bits, so integer division by &H10000
		' shifts them down; Shift alone gives 1.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtRevision.Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Enter on the revision box moves focus to chkSetupProNum, the first box in the setup list, so
	''' Enter wraps the sequence back to the top.
	''' </summary>
	Private Sub chkRevision_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRevision.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		' KeyChar is a character code while Keys.Enter is a key code, and the comparison works
		' only because a carriage return and the Enter key are both 13.
		If KeyAscii = System.Windows.Forms.Keys.Enter Then ' value "13" is the enter key
			chkSetupProNum.Focus()
		End If
		' The character is written back unchanged, and the keystroke is marked handled only when
		' its code is 0.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	
	
	''' <summary>
	''' Rebuilds the reverse-tapping operation block in txtDrillCode from items 1 to 6 of the
	''' chkRevTap control array, whichever item was toggled. The text box is overwritten, so any
	''' text previously in txtDrillCode is replaced by this block.
	''' </summary>
	Private Sub chkRevTap_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTap.CheckStateChanged
		Dim Index As Short = chkRevTap.GetIndex(eventSender)
		
		' Each line is appended by reassigning txtDrillCode.Text, so the box holds partial text
		' until OPEREND is added. With items 1 and 6 checked the result is six lines: separator,
		' OPERID, OPERSUB, abs inc, rigid tap, OPEREND.
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=REVERSE_TAPPING" & vbCrLf
		' Items are read by fixed index 1 to 6, so the array must hold items at each of those
		' indexes; the output lines follow index order, not the order in which boxes were checked.
		If chkRevTap.Item(1).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkRevTap.Item(2).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkRevTap.Item(3).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkRevTap.Item(4).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkRevTap.Item(5).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		If chkRevTap.Item(6).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
		End If
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' Focusing any reverse-tapping box regenerates the same block as a toggle does, so moving
	''' between these boxes also replaces whatever txtDrillCode held.
	''' </summary>
	Private Sub chkRevTap_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTap.Enter
		Dim Index As Short = chkRevTap.GetIndex(eventSender)
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=REVERSE_TAPPING" & vbCrLf
		If chkRevTap.Item(1).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkRevTap.Item(2).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkRevTap.Item(3).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkRevTap.Item(4).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkRevTap.Item(5).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		If chkRevTap.Item(6).CheckState Then
			txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
		End If
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' Enter advances focus through the reverse-tapping boxes 1, 2, 3, 4, 5, 6 and wraps from 6
	''' back to 1. An item with any other index keeps focus.
	''' </summary>
	Private Sub chkRevTap_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRevTap.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkRevTap.GetIndex(eventSender)
		
		If KeyAscii = System.Windows.Forms.Keys.Enter Then ' value "13" is the enter key
			If Index = 1 Then
				chkRevTap.Item(2).Focus()
			End If
			If Index = 2 Then
				chkRevTap.Item(3).Focus()
			End If
			If Index = 3 Then
				chkRevTap.Item(4).Focus()
			End If
			If Index = 4 Then
				chkRevTap.Item(5).Focus()
			End If
			If Index = 5 Then
				chkRevTap.Item(6).Focus()
			End If
			If Index = 6 Then
				chkRevTap.Item(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	
	''' <summary>
	''' Rebuilds the rough-cut operation block in txtMill3DCode from items 1 to 5 of chkRough.
	''' Unlike reverse tapping there is no OPERSUB line and no sixth option, so all five checked
	''' gives eight lines in total.
	''' </summary>
	Private Sub chkRough_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.CheckStateChanged
		Dim Index As Short = chkRough.GetIndex(eventSender)
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_ROUGH_CUT" & vbCrLf
		If chkRough.Item(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkRough.Item(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkRough.Item(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkRough.Item(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkRough.Item(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' Focusing a rough-cut box regenerates the same block as a toggle does, replacing the contents
	''' of txtMill3DCode.
	''' </summary>
	Private Sub chkRough_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.Enter
		Dim Index As Short = chkRough.GetIndex(eventSender)
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_ROUGH_CUT" & vbCrLf
		If chkRough.Item(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkRough.Item(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkRough.Item(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkRough.Item(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkRough.Item(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	
	''' <summary>
	''' Focus moves on Enter here through KeyDown, which sees the key code, rather than through
	''' KeyPress as the other arrays do. Focus advances 1 to 5 and wraps from 5 back to 1; any other
	''' index does nothing.
	''' </summary>
	Private Sub chkRough_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkRough.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Dim Index As Short = chkRough.GetIndex(eventSender)
		
		If KeyCode = System.Windows.Forms.Keys.Enter Then ' value "13" is the enter key
			If Index = 1 Then
				chkRough.Item(2).Focus()
			End If
			If Index = 2 Then
				chkRough.Item(3).Focus()
			End If
			If Index = 3 Then
				chkRough.Item(4).Focus()
			End If
			If Index = 4 Then
				chkRough.Item(5).Focus()
			End If
			If Index = 5 Then
				chkRough.Item(1).Focus()
			End If
		End If
	End Sub
	
	''' <summary>
	''' Checking the material box always fills its default with STEEL, replacing any value typed
	''' earlier; unchecking clears it. The default is set before the setup block is rebuilt, so the
	''' new material value appears in the same pass.
	''' </summary>
	Private Sub chkSetupMat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.CheckStateChanged
		If chkSetupMat.CheckState Then
			txtSetupMatDefault.Text = "STEEL"
		Else
			txtSetupMatDefault.Text = ""
		End If
		
		' Same setup block assembly as the revision handlers, and the material entry is the third
		' one when checked.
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
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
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
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If	
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If	
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
	
	''' <summary>
	''' On focus, only an unchecked material box clears its default; a checked box keeps whatever
	''' the user typed, unlike a toggle, which resets it to STEEL.
	''' </summary>
	Private Sub chkSetupMat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.Enter
		If chkSetupMat.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSetupMatDefault.Text = ""
		End If
		' Rebuilds the whole setup block so that entering the material box reflects the current
		' state of all setup boxes and their default text.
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
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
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
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If	
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If	
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
	
	''' <summary>
	''' Up and Down arrows on the material box send focus to its default text box.
	''' </summary>
	Private Sub chkSetupMat_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupMat.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtSetupMatDefault.Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Enter on the material box moves focus to the thickness box, which is the next entry in the
	''' setup block order.
	''' </summary>
	Private Sub chkSetupMat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupMat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = System.Windows.Forms.Keys.Enter Then ' value "13" is the enter key
			chkSetupThick.Focus()
		End If
		' The character is written back unchanged, and the keystroke is marked handled only when
		' its code is 0.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
End Class
