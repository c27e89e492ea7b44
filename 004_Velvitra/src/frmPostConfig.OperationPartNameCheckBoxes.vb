' Form event handlers for four check boxes keep two generated text blocks in step with the tick
' boxes. Whenever chkOperationNumber or chkPartName changes or gets focus, the form's Setup string
' is rebuilt from scratch. It holds a fixed-order list of ATTRLIST/ATTRLISTDEF pairs, one pair per
' ticked setup box, and is shown in txtSetupCode. The chkOperCW array and chkOptStop switch the
' M00/M01 labels and rebuild an attachable or operation block, shown in txtAttachCode. Key
' handlers move focus along a chain: Up/Down jumps to a box's paired text box, and Return jumps to
' the next check box.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Runs after each tick or untick of chkOperationNumber. It updates the paired text box and
	''' command button first, then regenerates the whole setup block, so the new default value is
	''' already in the output.
	''' </summary>
	Private Sub chkOperationNumber_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.CheckStateChanged
		' With Option Strict Off, CheckState is converted to Boolean. Unchecked (0) is False,
		' while both Checked (1) and Indeterminate (2) count as ticked.
		If chkOperationNumber.CheckState Then
			cmdCode(120).Enabled = True
			' Ticking always resets the default to "1" and overwrites anything typed earlier. Only
			' the Enter handler keeps a typed value.
			txtOperationNumber.Text = "1"
		Else
			cmdCode(120).Enabled = False
			txtOperationNumber.Text = ""
		End If
		' Setup is reassigned, not appended to, so entries for boxes that have since been unticked
		' disappear. Example: with only chkPartName ticked (txtPartName "1") and chkDate ticked,
		' the result is the separator, ATTRNAME=setup, ATTRTYPE=LIST, ATTRSEL=N and
		' ATTRTITLE=Setup, then ATTRLIST=job name, ATTRLISTDEF=1, ATTRLIST=date,
		' ATTRLISTDEF=<txtDate>, then ATTRUSED=1, ATTRDEFAULT=1 and ATTREND. Every line ends in CR
		' LF.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Pairs are always emitted in this fixed order, whatever order the boxes were ticked in.
		' Each pair is a label line followed by its default line, taken as-is from the matching
		' text box, even when that box is empty.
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
			' The "job name" entry takes its default from txtPartName, not from a field with a
			' matching name.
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
			' The "operation description" entry reads txtOperationNumber, which was set a few
			' lines above. Ticking therefore always yields ATTRLISTDEF=1 here.
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		' chkMinMax indexes 1 to 6 map in turn to x min, x max, y min, y max, z min and z max,
		' paired with txtXMin through txtZMax.
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The footer is written even when no box is ticked. The result is then a header and footer
		' with no ATTRLIST lines at all.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' txtSetupCode shows only the latest rebuild. Any earlier manual edits to it are replaced.
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' This runs the same steps as the CheckStateChanged handler whenever focus enters the box.
	''' While the box is ticked, an empty txtOperationNumber is set to "1" and a value typed there
	''' is kept.
	''' </summary>
	Private Sub chkOperationNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.Enter
		If chkOperationNumber.CheckState Then
			cmdCode(120).Enabled = True
			If txtOperationNumber.Text = "" Then txtOperationNumber.Text = "1"
		Else
			' Unticking clears the default and disables cmdCode(120), the same as the change
			' handler does.
			cmdCode(120).Enabled = False
			txtOperationNumber.Text = ""
		End If
		' This list matches the one in each of the three other setup builders in this file.
		' Adding, removing or reordering an entry needs the same edit in all four, or the shown
		' text will depend on which event fired last.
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
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Up or Down on the check box sends focus to txtOperationNumber, so the default can be edited
	''' without the mouse.
	''' </summary>
	Private Sub chkOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkOperationNumber.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Shift is computed from the modifier bits (KeyData divided by &H10000) but does not
		' affect the result.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtOperationNumber.Focus()
		End If
	End Sub
	''' <summary>
	''' Return is detected by its character code 13, which equals Keys.Return. It moves focus on to
	''' chkDate.
	''' </summary>
	Private Sub chkOperationNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperationNumber.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkDate.Focus()
		End If
		' The character is written back unchanged. Handled is set only when its code is 0.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' One handler serves the chkOperCW array, and GetIndex gives the element that changed. Index 1
	''' drives lblProStop (M00), index 2 drives lblOptStop (M01), and after that the attach block is
	''' rebuilt whatever the index.
	''' </summary>
	Private Sub chkOperCW_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperCW.CheckStateChanged
		Dim Index As Short = chkOperCW.GetIndex(eventSender)
		' lblProStop shows M00 while either chkOperCW(1) or chkProStop is ticked, and is blank
		' only when both are clear.
		If Index = 1 Then
			If chkOperCW(1).CheckState Then
				lblProStop.Text = "M00"
			Else
				If chkProStop.CheckState Then
					lblProStop.Text = "M00"
				Else
					lblProStop.Text = ""
				End If
			End If
		End If
		' This mirrors the index 1 branch for the optional stop: M01 stays while either
		' chkOperCW(2) or chkOptStop is ticked.
		If Index = 2 Then
			If chkOperCW(2).CheckState Then
				lblOptStop.Text = "M01"
			Else
				If chkOptStop.CheckState Then
					lblOptStop.Text = "M01"
				Else
					lblOptStop.Text = ""
				End If
			End If
		End If
		' Here the operation block takes priority. If either chkOperCW box is ticked, the result
		' is the four-line OPERID block, and the chkProStop/chkOptStop list is left out even if
		' those boxes are ticked.
		If chkOperCW(1).CheckState Or chkOperCW(2).CheckState Then
			AttachCW = ""
			AttachCW = "*----------------------------------------------------------" & vbCrLf
			AttachCW = AttachCW & ":OPERID=Post Program Stop" & vbCrLf
			AttachCW = AttachCW & ":OPERLIST=tape output" & vbCrLf
			AttachCW = AttachCW & ":OPEREND" & vbCrLf
		Else
			' Fallback when neither chkOperCW box is ticked: an attachable list with a "program
			' stop" and/or "optional stop" entry, each defaulting to 1.
			If chkProStop.CheckState Or chkOptStop.CheckState Then
				AttachCW = ""
				AttachCW = "*-----------------------------------" & vbCrLf
				AttachCW = AttachCW & ":ATTRNAME=attachable" & vbCrLf
				AttachCW = AttachCW & ":ATTRTYPE=LIST" & vbCrLf
				AttachCW = AttachCW & ":ATTRSEL=N" & vbCrLf
				AttachCW = AttachCW & ":ATTRTITLE=Attachable" & vbCrLf
				If chkProStop.CheckState Then
					AttachCW = AttachCW & ":ATTRLIST=program stop" & vbCrLf
					AttachCW = AttachCW & ":ATTRLISTDEF=1" & vbCrLf
				End If
				If chkOptStop.CheckState Then
					AttachCW = AttachCW & ":ATTRLIST=optional stop" & vbCrLf
					AttachCW = AttachCW & ":ATTRLISTDEF=1" & vbCrLf
				End If
				AttachCW = AttachCW & ":ATTRUSED=1" & vbCrLf
				AttachCW = AttachCW & ":ATTRDEFAULT=1" & vbCrLf
				AttachCW = AttachCW & ":ATTREND" & vbCrLf
			Else
				' With none of the four boxes ticked, AttachCW is empty, which clears
				' txtAttachCode.
				AttachCW = ""
			End If
		End If
		' The text box is written from AttachCW, while chkOptStop_CheckStateChanged writes from
		' Attach. Both feed the same txtAttachCode.
		txtAttachCode.Text = AttachCW
	End Sub
	''' <summary>
	''' Return moves focus along a loop: chkOperCW(1) goes to chkOptStop, and chkOperCW(2) goes to
	''' chkProStop. chkOptStop in turn sends focus to chkOperCW(2).
	''' </summary>
	Private Sub chkOperCW_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperCW.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkOperCW.GetIndex(eventSender)
		If Index = 1 Then
			If KeyAscii = System.Windows.Forms.Keys.Return Then
				chkOptStop.Focus()
			End If
		End If
		If Index = 2 Then
			If KeyAscii = System.Windows.Forms.Keys.Return Then
				chkProStop.Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Keeps lblOptStop at M01 while chkOptStop or chkOperCW(2) is ticked, then rebuilds the attach
	''' block into the Attach field.
	''' </summary>
	Private Sub chkOptStop_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOptStop.CheckStateChanged
		If chkOptStop.CheckState Then
			lblOptStop.Text = "M01"
		Else
			If chkOperCW(2).CheckState Then
				lblOptStop.Text = "M01"
			Else
				lblOptStop.Text = ""
			End If
		End If
		' The priority is the reverse of chkOperCW_CheckStateChanged: a ticked chkProStop or
		' chkOptStop gives the attachable list. Example: with chkOptStop and chkOperCW(1) both
		' ticked, this handler shows the attachable list, but toggling chkOperCW(2) afterwards
		' shows the OPERID block.
		If chkProStop.CheckState Or chkOptStop.CheckState Then
			Attach = ""
			Attach = "*-----------------------------------" & vbCrLf
			Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
			Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
			Attach = Attach & ":ATTRSEL=N" & vbCrLf
			Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
			If chkProStop.CheckState Then
				Attach = Attach & ":ATTRLIST=program stop" & vbCrLf
				Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
			End If
			If chkOptStop.CheckState Then
				Attach = Attach & ":ATTRLIST=optional stop" & vbCrLf
				Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
			End If
			Attach = Attach & ":ATTRUSED=1" & vbCrLf
			Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
			Attach = Attach & ":ATTREND" & vbCrLf
		Else
			' The OPERID block is used only when both stop boxes are clear and at least one
			' chkOperCW box is ticked.
			If chkOperCW(1).CheckState Or chkOperCW(2).CheckState Then
				Attach = ""
				Attach = "*----------------------------------------------------------" & vbCrLf
				Attach = Attach & ":OPERID=Post Program Stop" & vbCrLf
				Attach = Attach & ":OPERLIST=tape output" & vbCrLf
				Attach = Attach & ":OPEREND" & vbCrLf
			Else
				' All four boxes clear gives an empty string, so txtAttachCode is emptied.
				Attach = ""
			End If
		End If
		txtAttachCode.Text = Attach
	End Sub
	''' <summary>
	''' Return moves focus on to chkOperCW(2), continuing the loop started in chkOperCW_KeyPress.
	''' </summary>
	Private Sub chkOptStop_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOptStop.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkOperCW(2).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' The same flow as chkOperationNumber_CheckStateChanged, but for chkPartName. It drives
	''' cmdCode(117) and txtPartName, whose value becomes the "job name" default.
	''' </summary>
	Private Sub chkPartName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.CheckStateChanged
		If chkPartName.CheckState Then
			cmdCode(117).Enabled = True
			' Ticking always resets txtPartName to "1" before the block is rebuilt, so the job
			' name entry then shows ATTRLISTDEF=1.
			txtPartName.Text = "1"
		Else
			cmdCode(117).Enabled = False
			txtPartName.Text = ""
		End If
		' Full rebuild of the shared Setup string. This keeps entries for the other setup boxes
		' too, reading their current text boxes.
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
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Entering the box by focus repeats the CheckStateChanged steps. While the box is ticked,
	''' an empty txtPartName is set to "1" and a value typed there is kept.
	''' </summary>
	Private Sub chkPartName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.Enter
		If chkPartName.CheckState Then
			cmdCode(117).Enabled = True
			If txtPartName.Text = "" Then txtPartName.Text = "1"
		Else
			' Unticking clears txtPartName and disables cmdCode(117). The job name pair is then
			' left out of the rebuilt block.
			cmdCode(117).Enabled = False
			txtPartName.Text = ""
		End If
		' A copy of the setup builder. Its entry list and order must match the other three copies
		' in this file.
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
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Up or Down moves focus to txtPartName. Shift is computed but not used.
	''' </summary>
	Private Sub chkPartName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtPartName.Focus()
		End If
	End Sub
	''' <summary>
	''' Return (code 13) moves focus on to chkProgrammer. The character is written back unchanged,
	''' and Handled is set only for code 0.
	''' </summary>
	Private Sub chkPartName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartName.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkProgrammer.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
