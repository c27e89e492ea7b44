' Keeps the setup attribute block shown in txtSetupCode in step with the program number, material
' and thickness checkboxes, and gives those checkboxes keyboard navigation. When one of them
' changes state or takes focus, its handler first adjusts the matching default text box and then
' rebuilds the whole block into Setup before copying it to txtSetupCode. Each build reads every
' setup checkbox and default box on the form, not just these three, and writes the checked fields
' in one fixed order between a fixed header and footer. The program number handlers also enable or
' disable cmdCode buttons based on HiedenhainStyle and chkProName. Option Strict Off lets
' CheckState values be tested directly as conditions and lets KeyData be divided into a Short.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Entering the material box rebuilds the whole setup block. Before that, it sets an empty
	''' thickness default to ".125" when thickness is checked, or clears it when not, so a typed
	''' thickness is kept. The same block is built in four other handlers, so a change to the line
	''' order or keys here must be made in all of them.
	''' </summary>
	Private Sub chkSetupMat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.Enter
		' CheckState is used as a number here and in every test below: Unchecked (0) counts as
		' False, while Checked (1) and Indeterminate (2) both count as True.
		If chkSetupThick.CheckState Then
			If txtSetupThickDefault.Text = "" Then txtSetupThickDefault.Text = ".125"
		Else
			txtSetupThickDefault.Text = ""
		End If
		' Setup is reset to the divider line before anything is added, so each build replaces the
		' previous block instead of adding to it.
		Setup = "*-----------------------------------" & vbCrLf
		' The four header lines are written whatever the checkboxes hold, so the block always
		' names the attribute "setup" as a LIST.
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each checked box adds a pair of lines: the field name in ATTRLIST, then its default in
		' ATTRLISTDEF taken as typed, even if that is empty. For example, with only program number
		' checked and its box holding "1", the block is the five header lines, ":ATTRLIST=program
		' number", ":ATTRLISTDEF=1", then the three footer lines.
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		' The material default is copied exactly as it stands; unlike thickness, no default value
		' is filled in for it.
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		' This reads txtSetupThickDefault after the steps above, so an empty box that was just set
		' to ".125" gives ":ATTRLISTDEF=.125".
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
		' Only items 1 through 6 of chkMinMax are read, in the order x min, x max, y min, y max, z
		' min, z max, each paired with its own text box.
		If chkMinMax.Item(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax.Item(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax.Item(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax.Item(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax.Item(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax.Item(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The footer is always written. With nothing checked, the block is just the five header
		' lines followed by these three, eight lines in all.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Only this assignment makes the rebuilt block visible. Setup itself keeps the same text
		' until the next handler rebuilds it.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Handles arrow keys while the material checkbox has focus, so the user can reach its default
	''' box without the mouse.
	''' </summary>
	Private Sub chkSetupMat_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupMat.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Modifier keys are stored in KeyData above bit 16 (Shift &H10000, Control &H20000, Alt
		' &H40000), so integer division by &H10000 gives 1 for Shift, 2 for Control and 4 for Alt,
		' added together. For example, Shift+Up gives 1.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Only the Up and Down arrow keys move focus to the material default box; every other key is left
		' to the control.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtSetupMatDefault.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Makes Enter move focus along a fixed chain of checkboxes. From material it goes to
	''' thickness.
	''' </summary>
	Private Sub chkSetupMat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupMat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Keys.Return has the value 13, the same as the carriage return character that Enter
		' produces, so comparing the character code to it detects Enter.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkSetupThick.Focus()
		End If
		' Nothing above changes KeyAscii, so writing it back leaves the typed character unchanged.
		eventArgs.KeyChar = Chr(KeyAscii)
		' Handled is set only for a zero code, so Enter is not marked as handled after focus
		' moves.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Runs whenever the program number box is checked or cleared. It updates the related command
	''' buttons, resets the program number default and rebuilds the block.
	''' </summary>
	Private Sub chkSetupProNum_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.CheckStateChanged
		If chkSetupProNum.CheckState Then
			' When checked, only the pair of buttons for the current style is enabled: 4 and 5
			' when HiedenhainStyle is exactly "*ISO", otherwise 42 and 43. The other pair keeps
			' whatever state it already had.
			If HiedenhainStyle = "*ISO" Then
				cmdCode.Item(4).Enabled = True
				cmdCode.Item(5).Enabled = True
			Else
				cmdCode.Item(42).Enabled = True
				cmdCode.Item(43).Enabled = True
			End If
		Else
			' When unchecked, all four program number buttons are disabled, whatever the style.
			cmdCode.Item(4).Enabled = False
			cmdCode.Item(5).Enabled = False
			cmdCode.Item(42).Enabled = False
			cmdCode.Item(43).Enabled = False
		End If
		' Button 114 follows chkProName, not this checkbox, and it is refreshed here as well.
		If chkProName.CheckState Then
			cmdCode.Item(114).Enabled = True
		Else
			cmdCode.Item(114).Enabled = False
		End If
		' This replaces any typed program number with "1" on each check and clears it on uncheck.
		' It must run before the build below, so that the new value is the one written to the
		' ATTRLISTDEF line.
		If chkSetupProNum.CheckState Then
			txtSetupProDefault.Text = "1"
		Else
			txtSetupProDefault.Text = ""
		End If
		' Same build as in chkSetupMat_Enter. Because txtSetupProDefault was just set, checking
		' the box yields ":ATTRLIST=program number" followed by ":ATTRLISTDEF=1".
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
		If chkMinMax.Item(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax.Item(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax.Item(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax.Item(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax.Item(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax.Item(6).CheckState Then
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
	''' Runs when focus enters the program number box. It repeats the button logic from the
	''' CheckStateChanged handler and rebuilds the block with current text.
	''' </summary>
	Private Sub chkSetupProNum_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupProNum.Enter
		If chkSetupProNum.CheckState Then
			If HiedenhainStyle = "*ISO" Then
				cmdCode.Item(4).Enabled = True
				cmdCode.Item(5).Enabled = True
			Else
				cmdCode.Item(42).Enabled = True
				cmdCode.Item(43).Enabled = True
			End If
		Else
			cmdCode.Item(4).Enabled = False
			cmdCode.Item(5).Enabled = False
			cmdCode.Item(42).Enabled = False
			cmdCode.Item(43).Enabled = False
		End If
		If chkProName.CheckState Then
			cmdCode.Item(114).Enabled = True
		Else
			cmdCode.Item(114).Enabled = False
		End If
		Dim ProDefault As Object
		If chkSetupProNum.CheckState Then
			ProDefault = "1"
		Else
			ProDefault = ""
		End If
		' Unlike the CheckStateChanged handler, this build leaves txtSetupProDefault alone, so a
		' program number typed earlier is kept in the block.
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
		If chkMinMax.Item(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax.Item(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax.Item(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax.Item(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax.Item(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax.Item(6).CheckState Then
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
	''' Handles arrow keys on the program number checkbox in the same way as the material one.
	''' </summary>
	Private Sub chkSetupProNum_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupProNum.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Same modifier split as in chkSetupMat_KeyDown; the value is computed but only KeyCode
		' decides the jump.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The Up and Down arrow keys move focus to the program number default box.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtSetupProDefault.Focus()
		End If
	End Sub
	
	''' <summary>
	''' On Enter, focus goes from program number to the program id checkbox, the next field in the
	''' block order.
	''' </summary>
	Private Sub chkSetupProNum_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupProNum.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Enter is detected through its character code 13, which equals Keys.Return.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkProName.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Runs whenever the thickness box is checked or cleared. It always sets the default to ".125"
	''' on check, so a typed thickness is lost, unlike in the Enter handlers that only fill an empty
	''' box.
	''' </summary>
	Private Sub chkSetupThick_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupThick.CheckStateChanged
		If chkSetupThick.CheckState Then
			txtSetupThickDefault.Text = ".125"
		Else
			txtSetupThickDefault.Text = ""
		End If
		' The default must be written before this build so that the thickness line picks up
		' ".125", giving ":ATTRLIST=thickness" followed by ":ATTRLISTDEF=.125".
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
		If chkMinMax.Item(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax.Item(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax.Item(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax.Item(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax.Item(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax.Item(6).CheckState Then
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
	''' Entering the thickness box sets an empty default the same way, keeping any typed value.
	''' </summary>
	Private Sub chkSetupThick_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupThick.Enter
		If chkSetupThick.CheckState Then
			If txtSetupThickDefault.Text = "" Then txtSetupThickDefault.Text = ".125"
		Else
			txtSetupThickDefault.Text = ""
		End If
		' Same build as in chkSetupMat_Enter. Entering this box also refreshes the block with
		' anything typed in other default boxes since the last build.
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
		If chkMinMax.Item(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax.Item(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax.Item(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax.Item(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax.Item(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax.Item(6).CheckState Then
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
	''' Handles arrow keys on the thickness checkbox in the same way as the material one.
	''' </summary>
	Private Sub chkSetupThick_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkSetupThick.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' The modifier value is computed in the same way as in the other KeyDown handlers and does
		' not affect the jump.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The Up and Down arrow keys move focus to the thickness default box.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtSetupThickDefault.Focus()
		End If
	End Sub
	
	''' <summary>
	''' On Enter, focus goes from thickness to the customer name checkbox. This skips chord length,
	''' part number and job name, which come between them in the block order.
	''' </summary>
	Private Sub chkSetupThick_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkSetupThick.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Enter is detected through its character code 13, which equals Keys.Return.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkCustomerName.Focus()
		End If
		' KeyAscii is not changed, so the typed character is passed on unchanged.
		eventArgs.KeyChar = Chr(KeyAscii)
		' Only a zero code is marked as handled. Every other key, Enter included, goes on to the
		' checkbox's own processing.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
