' Builds two blocks of configuration text on this form from the states of check boxes and their
' paired text boxes. The revision box handlers build a "setup" LIST attribute block in the
' form-level Setup string and copy it into txtSetupCode. The roughing check box array handlers
' build a LATHE_ROUGHING operation block directly in txtTurningCode from boxes 1 through 17. Each
' block is rebuilt from scratch on every call, so the output follows only the current control
' states and not the order of clicks. The KeyPress handlers move focus on Enter: from the revision
' box to chkSetupProNum, and forward through the roughing boxes, wrapping from 17 back to 1.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs on every check state change, including a change to Indeterminate. Here and in every
	''' test below, any state other than Unchecked counts as ticked, so an Indeterminate box still
	''' adds its entry.
	''' </summary>
	Private Sub chkRevision_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.CheckStateChanged

		' cmdCode(125) is usable only while the revision box is ticked; the other handler that
		' rebuilds Setup sets it the same way, so its state follows the box whichever event ran
		' last.
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(125).Enabled = True
			' The revision text is cleared when the box is ticked. As a result, the revision entry
			' written at the end of this method always has an empty default when the block is
			' built here.
			txtRevision.Text = ""
		Else
			cmdCode(125).Enabled = False
			' The revision text is also cleared when the box is unticked, so a later tick never
			' brings back an old revision value.
			txtRevision.Text = ""
		End If
		' Setup is assigned rather than appended to, so repeated events replace the block instead
		' of stacking copies. The dashed line is always the first line of the block.
		Setup = "*-----------------------------------" & vbCrLf
		' The four header lines are fixed and do not depend on any control, so every rebuild
		' starts with the same five lines, dashes included.
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		' Each ticked option adds exactly two lines: an ATTRLIST line with a fixed label and an
		' ATTRLISTDEF line holding the paired text box as typed, with no trimming. An empty text
		' box gives ":ATTRLISTDEF=" with nothing after it. For example, if txtSetupProDefault
		' holds "O100", this adds ":ATTRLIST=program number" and then ":ATTRLISTDEF=O100".
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		' Entries appear in the order of these If blocks, not in the order the boxes were ticked.
		' Moving a block here moves its entry in the output.
		If chkProName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		' The chkCoord box writes the label "chord length", taken from its paired txtCoord text.
		If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		
		' The first rear group maps its Z and X boxes to the labels "z preset", "sub z preset", "x
		' preset" and "sub x preset", in that order.
		If chkRear1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		If chkRear1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
		End If
		If chkRear1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
		End If
		If chkRear1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
		End If
		
		' The first front group writes "w" labels for its Z boxes and "u" labels for its X boxes.
		' The label text, not the control name, is what reaches the output.
		If chkFront1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
		End If
		If chkFront1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
		End If
		If chkFront1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
		End If
		If chkFront1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
		End If
			
		' The second rear and front groups repeat the same four-label pattern as the first groups,
		' with "rear2" and "front2" prefixes.
		If chkRear2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
		End If
		If chkRear2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
		End If
		If chkRear2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
		End If
		If chkRear2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
		End If
		
		If chkFront2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
		End If
		If chkFront2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
		End If
		If chkFront2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
		End If
		If chkFront2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
		End If
		
		' The job information entries follow the presets. Several labels differ from their control
		' names, so changing a label changes the emitted text.
		If chkMaxrpm.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If chkPartNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		' chkPartName emits the label "job name", not a part name label.
		If chkPartName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		' chkCustomerName emits the label "company name".
		If chkCustomerName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		' chkOperationNumber emits the label "operation description".
		If chkOperationNumber.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		' The date entry uses txtDate exactly as typed; no date formatting is applied here.
		If chkDate.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		' The revision entry is always last. In this handler txtRevision was just cleared, so its
		' default is empty. For example, ticking only chkDate and the revision box gives 12 lines:
		' 5 header lines, 2 date lines, 2 revision lines and 3 footer lines.
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If

		' The three footer lines are fixed. With no option ticked, the block is just the 5 header
		' lines and these 3, making 8 lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf

		' The text box is written once, after the whole string is built, so it never shows a
		' partial block.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Runs the same rebuild as a tick change whenever the box takes focus, so clicking or tabbing
	''' onto it also regenerates txtSetupCode; a ticked box keeps the revision typed in txtRevision. Keep the two bodies identical,
	''' or the Setup block will depend on which event built it last.
	''' </summary>
	Private Sub chkRevision_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.Enter
		
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(125).Enabled = True
		Else
			' An unticked box clears the revision text here as in the tick handler, so the
			' revision value is lost when focus arrives on an unticked box.
			cmdCode(125).Enabled = False
			txtRevision.Text = ""
		End If
		' This is the same header, option order and footer as in the tick handler; a label or
		' order change made in only one of the two copies would make txtSetupCode differ by event.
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
		
		If chkRear1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		If chkRear1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
		End If
		If chkRear1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
		End If
		If chkRear1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
		End If
		
		If chkFront1MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
		End If
		If chkFront1SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
		End If
		If chkFront1MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
		End If
		If chkFront1SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
		End If
		
		If chkRear2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
		End If
		If chkRear2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
		End If
		If chkRear2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
		End If
		If chkRear2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
		End If
		
		If chkFront2MainZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
		End If
		If chkFront2SubZPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
		End If
		If chkFront2MainXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
		End If
		If chkFront2SubXPreset.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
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
		' Because the ticked branch above leaves txtRevision untouched, this entry carries the
		' current revision text. The tick handler always writes it empty.
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then 
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If

		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		' The result replaces whatever the tick handler last wrote to txtSetupCode.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Pressing Enter on the revision box sends focus to chkSetupProNum, the first option in the
	''' Setup list.
	''' </summary>
	Private Sub chkRevision_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRevision.KeyPress
		' The key character is converted to its numeric code so it can be compared with
		' Keys.Return, whose value is 13, the code of the Enter character.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkSetupProNum.Focus()
		End If
		' KeyAscii is not changed between reading and writing back, so the same character is
		' returned to the event.
		eventArgs.KeyChar = Chr(KeyAscii)
		' The key is marked handled and swallowed only when its code is 0. Since KeyAscii is never
		' altered, that happens only when the typed character itself has code 0.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The handler is shared by the whole chkRough array. Index is read from the sender, but the
	''' rebuild checks boxes 1 through 17 no matter which one changed.
	''' </summary>
	Private Sub chkRough_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.CheckStateChanged
		
		Dim Index As Short = chkRough.GetIndex(eventSender)
		' Assigning Text here resets the box. Every following line appends to the control's Text
		' directly, so the text box is updated once per ticked option rather than once per
		' rebuild.
		txtTurningCode.Text = "*-----------------------------------" & vbCrLf
		txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_ROUGHING" & vbCrLf
		
		
		'write cutting code
		If chkRough(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		If chkRough(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		If chkRough(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine path type" & vbCrLf
		If chkRough(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkRough(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkRough(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
		If chkRough(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		If chkRough(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
		If chkRough(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		If chkRough(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		If chkRough(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		If chkRough(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkRough(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		If chkRough(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
		If chkRough(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkRough(16).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
		If chkRough(17).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
			
		' The block always ends with OPEREND. For example, with only boxes 1 and 5 ticked, it has
		' 5 lines: dashes, OPERID, "tool tip center", "coolant" and OPEREND.
		txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' This repeats the roughing rebuild when any box in the array takes focus, so tabbing into the
	''' group refreshes txtTurningCode even if nothing changed.
	''' </summary>
	Private Sub chkRough_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.Enter
		Dim Index As Short = chkRough.GetIndex(eventSender)
		
		
		' The header, labels and order must match the CheckStateChanged handler, or txtTurningCode
		' will depend on which event ran last.
		txtTurningCode.Text = "*-----------------------------------" & vbCrLf
		txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_ROUGHING" & vbCrLf
		
		
		'write cutting code
		If chkRough(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		If chkRough(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		If chkRough(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine path type" & vbCrLf
		If chkRough(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkRough(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkRough(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
		If chkRough(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		If chkRough(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
		If chkRough(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		If chkRough(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		If chkRough(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		If chkRough(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkRough(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		If chkRough(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
		If chkRough(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkRough(16).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
		If chkRough(17).CheckState <> System.Windows.Forms.CheckState.Unchecked Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
			
		txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Enter on roughing box N moves focus to box N+1, so the user can step through the list from
	''' the keyboard.
	''' </summary>
	Private Sub chkRough_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRough.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The sender's position in the array picks the next box. An index outside 1 to 17 matches
		' none of the tests and leaves focus where it is.
		Dim Index As Short = chkRough.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkRough(2).Focus()
			End If
			If Index = 2 Then
				chkRough(3).Focus()
			End If
			If Index = 3 Then
				chkRough(4).Focus()
			End If
			If Index = 4 Then
				chkRough(5).Focus()
			End If
			If Index = 5 Then
				chkRough(6).Focus()
			End If
			If Index = 6 Then
				chkRough(7).Focus()
			End If
			If Index = 7 Then
				chkRough(8).Focus()
			End If
			If Index = 8 Then
				chkRough(9).Focus()
			End If
			If Index = 9 Then
				chkRough(10).Focus()
			End If
			If Index = 10 Then
				chkRough(11).Focus()
			End If
			If Index = 11 Then
				chkRough(12).Focus()
			End If
			If Index = 12 Then
				chkRough(13).Focus()
			End If
			If Index = 13 Then
				chkRough(14).Focus()
			End If
			If Index = 14 Then
				chkRough(15).Focus()
			End If
			If Index = 15 Then
				chkRough(16).Focus()
			End If
			If Index = 16 Then
				chkRough(17).Focus()
			End If
			' The last box wraps back to box 1, so repeated Enter presses cycle through all 17
			' boxes.
			If Index = 17 Then
				chkRough(1).Focus()
			End If
		End If
		' The character is written back unchanged, and only a code of 0 marks the key as handled,
		' the same as in the revision box handler.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
End Class
