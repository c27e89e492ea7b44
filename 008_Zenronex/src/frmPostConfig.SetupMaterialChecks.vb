' Builds the text of a "setup" LIST attribute block from the form's checkboxes and text boxes, and
' shows it in txtSetupCode. Three handlers assemble the block: a change on the material checkbox,
' focus entering that checkbox, and a change on the program number checkbox. Each one rebuilds the
' whole block from scratch into the form's shared Setup string. The block has a fixed order: a
' separator and header lines, then one ATTRLIST/ATTRLISTDEF pair for each checked option in a
' fixed sequence, then a trailer. The key handlers only move focus between the material controls
' and the next control in the list.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs whenever the material checkbox's state changes. It resets the material default text
	''' first and only then rebuilds the block, so the material ATTRLISTDEF line picks up the value
	''' just written and not the old text.
	''' </summary>
	Private Sub chkSetupMat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.CheckStateChanged
		
		' Any state other than Unchecked counts as on, so Indeterminate behaves like Checked, here
		' and in every option test below.
		If chkSetupMat.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			' Checking the box always writes STEEL, so any value the user typed before is replaced
			' each time the box is checked again.
			txtSetupMatDefault.Text = "STEEL"
		Else
			' Clearing the text keeps no stale material value around; the material pair is left
			' out of the block anyway while the box is unchecked.
			txtSetupMatDefault.Text = ""
		End If
		' Setup is assigned, not appended to, so each rebuild fully replaces the previous block.
		' The separator line opens the block and the four header lines are constant.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each checked option adds two lines: ATTRLIST with a fixed label, then ATTRLISTDEF with
		' the current text of its text box, which may be empty. The order of these If blocks sets
		' the order of the list entries. For example, with only program number (default 1) and
		' material (STEEL) checked, the body is ":ATTRLIST=program number", ":ATTRLISTDEF=1",
		' ":ATTRLIST=material", ":ATTRLISTDEF=STEEL", followed by the trailer.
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
			' The label written is "chord length" while the value comes from txtCoord; the label
			' text is what appears in the output.
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		
		' First rear group: main and sub Z presets are labelled "z preset" and "sub z preset", and
		' the X presets "x preset" and "sub x preset". Main comes before sub within each axis.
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
		
		' First front group uses the labels w and u for the Z and X text boxes, keeping the same
		' main-then-sub order as the rear group.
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
		
		' The second rear group repeats the rear labels with a "rear2" prefix, so its entries stay
		' distinct from the first rear group's.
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
		
		' The second front group repeats the w/u labels with a "front2" prefix.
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
		
		' The job information entries follow the presets, in this fixed order: maximum rpm, part
		' number, job name, company name, programmer, operation description, date, revision.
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
		
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The trailer lines are written no matter which options are checked. With nothing checked,
		' the output is just the separator, the header and these three lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Replaces the preview text entirely with the newly built block.
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Runs when focus enters the material checkbox. It rebuilds the block without touching any
	''' default text, so edits typed into the option text boxes show up in the preview once focus
	''' returns here.
	''' </summary>
	Private Sub chkSetupMat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.Enter
		
		' Same assembly as the change handlers. Any change to labels, order or header and trailer
		' lines must be made in all three copies, or the preview will differ depending on which
		' event fired last.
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
		' Same rear-group pairs as in the state-change handler, in the same order.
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
		' Front-group labels w and u, matching the other two copies.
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
		
		' The rear2 prefix keeps these entries separate from the first rear group's.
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
		
		' The front2 prefix keeps these entries separate from the first front group's.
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
		
		' Job information entries in the same fixed order as the other two copies.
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
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' Same constant trailer as the other builders; ATTREND closes the block.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Up or Down arrow pressed on the material checkbox moves focus into the material default text
	''' box, so the user can edit the value right after toggling the option.
	''' </summary>
	Private Sub chkSetupMat_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupMat.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtSetupMatDefault.Focus()
		End If
	End Sub
	''' <summary>
	''' Enter on the material checkbox moves focus to chkCoord, whose chord length entry is the next
	''' one in the block order.
	''' </summary>
	Private Sub chkSetupMat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupMat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Keys.Return has the value 13, which equals the character code of a carriage return, so
		' this matches the Enter key's KeyChar.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkCoord.Focus()
		End If
		' The character is written back as it was read. A code of 0 marks the keystroke handled so
		' it goes no further.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Runs when the program number checkbox changes. It first syncs the enabled state of several
	''' cmdCode buttons, then resets the program number default, then rebuilds the block.
	''' </summary>
	Private Sub chkSetupProNum_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.CheckStateChanged
		
		' Buttons 4 and 5 of the cmdCode array are enabled only while program number is on.
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(4).Enabled = True
			cmdCode(5).Enabled = True
		Else
			cmdCode(4).Enabled = False
			cmdCode(5).Enabled = False
		End If
		' Button 114 follows the program id checkbox, not the one that raised this event, so its
		' state is brought back in line whenever program number changes.
		If chkProName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(114).Enabled = True
		Else
			cmdCode(114).Enabled = False
		End If
		' The default is written before the rebuild so the program number ATTRLISTDEF line carries
		' 1 at once. Checking the box again discards any number typed earlier.
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtSetupProDefault.Text = "1"
		Else
			txtSetupProDefault.Text = ""
		End If
		' The rebuild starts from an empty block, so the program number pair appears or disappears
		' at the top of the list, right after the header.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		' The program id pair follows program number and takes its value from txtProName as it
		' stands, since this handler does not reset it.
		If chkProName.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		' The material pair uses whatever text txtSetupMatDefault holds now, which may be STEEL,
		' an edited value, or empty if the material box was unchecked.
		If chkSetupMat.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		' The rear, front, rear2 and front2 preset groups that follow match the other two builders
		' entry for entry.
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
		
		' The job information entries close the list in the same order as the other builders.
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
		If chkRevision.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The constant trailer closes the block; txtSetupCode then shows the result, replacing
		' what the last rebuild wrote.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
		
	End Sub
	
End Class
