' These handlers on frmPostConfig turn the form's inputs into text blocks of attribute lines. They
' write them into the form-level strings Machine and Setup and into the preview boxes txtMachCode,
' txtSetupCode and txtMillCode. Each builder throws away the old text and rebuilds it from the
' current control values, so the output always matches the latest edit or focus change. Pressing
' Return in several input boxes moves focus to a fixed next control. The code preview boxes become
' read-only when focused. Option Strict Off lets the CheckState tests in If statements and the
' enum-to-Short divisions compile without casts.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Rebuilds Machine whenever focus enters the controller box. Machine ends up with four blocks
	''' in this order: machine name, controller type, Z home and traverse rate. txtMachCode is left
	''' showing only the controller block.
	''' </summary>
	Private Sub txtController_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Enter
		' Clearing Machine first means repeated Enter events replace its contents instead of
		' stacking duplicate blocks, because every following line appends.
		Machine = ""
		' Each block starts with a dashed separator line, continues with key=value lines and ends
		' with :ATTREND. Every builder in this part uses the same layout.
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
		' The default is the raw text of the box with no trimming or checking, so an empty machine
		' name yields a bare ":ATTRDEFAULT=" line.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		' These literals match the copy in txtMachineName_TextChanged character for character.
		' Keeping them the same makes Machine come out identical whichever handler built it.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		
		' Only the controller block goes to the preview, not the whole Machine string. After this
		' handler txtMachCode shows one block while Machine holds four.
		txtMachCode.Text = ""
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbNewLine
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbNewLine
		
		' The Z home and traverse blocks are added after the preview is written, so they reach
		' Machine but never txtMachCode. Unlike the two character blocks, they have no CODETYPE,
		' WORD_ADDRESS or ATTRUSED lines.
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=3" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=10" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
	End Sub
	''' <summary>
	''' Return in the controller box moves focus to txtMillHome, the next stop in the keyboard
	''' chain.
	''' </summary>
	Private Sub txtController_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtController.KeyPress
		' The Enter key arrives as character 13, which equals the numeric value of Keys.Return.
		' That is why a character code can be compared with a key code here.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			txtMillHome.Focus()
		End If
		' The character is written back unchanged. Handled is set only when its code is 0, so
		' ordinary keys, Return included, are not suppressed by this handler.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Ends help-cursor mode. If the form shows the Help cursor when the left button is released
	''' over this box, the Default cursor is restored.
	''' </summary>
	Private Sub txtController_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles txtController.MouseUp
		' MouseButtons.Left is &H100000, so integer division gives 1. Right (&H200000) gives 2 and
		' Middle (&H400000) gives 4.
		Dim Button As Short = eventArgs.Button \ &H100000
		' The modifier flags divide the same way: Shift (&H10000) gives 1, Control (&H20000) gives
		' 2 and Alt (&H40000) gives 4. Shift plus Control gives 3.
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		
		' Is compares references, so this matches only when the form cursor was set from
		' Cursors.Help itself.
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then
			If Button = 1 Then
				Me.Cursor = System.Windows.Forms.Cursors.Default
			End If
		End If
	End Sub
	
	
	''' <summary>
	''' Regenerates the whole Setup list block from the current check boxes and their text boxes on
	''' every change to the coordinate text. The customer name and date handlers have the same body,
	''' so any change to keys or item order must be made in all three.
	''' </summary>
	Private Sub txtCoord_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCoord.TextChanged
		' Plain assignment, not appending, restarts Setup, so each keystroke yields one fresh
		' block rather than a growing string.
		Setup = "*-----------------------------------" & vbNewLine
		Setup = Setup & ":ATTRNAME=setup" & vbNewLine
		Setup = Setup & ":ATTRTYPE=LIST" & vbNewLine
		Setup = Setup & ":ATTRSEL=N" & vbNewLine
		Setup = Setup & ":ATTRTITLE=Setup" & vbNewLine
		' CheckState is Unchecked 0, Checked 1 or Indeterminate 2. Converted to Boolean, any
		' nonzero value counts as True, so an indeterminate box also adds its entry.
		If chkSetupProNum.CheckState Then
			' Each included item adds an ATTRLIST label line followed by an ATTRLISTDEF default
			' line, in the order of these checks. For example, with only material ("Steel") and
			' revision ("B") checked, the list is material, Steel, revision, B.
			Setup = Setup & ":ATTRLIST=program number" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbNewLine
		End If
		
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbNewLine
		End If
		
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbNewLine
		End If
		
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbNewLine
		End If
		
		' The chord length entry takes its default from txtCoord, the box whose edits trigger this
		' handler.
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbNewLine
		End If
		
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbNewLine
		End If
		
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbNewLine
		End If
		
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbNewLine
		End If
		
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbNewLine
		End If
		
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbNewLine
		End If
		
		
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbNewLine
		End If
		
		' chkMinMax indices 1 to 6 map to x min, x max, y min, y max, z min and z max in that
		' order. Index 0 is not read.
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbNewLine
		End If
		
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbNewLine
		End If
		
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbNewLine
		End If
		
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbNewLine
		End If
		
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbNewLine
		End If
		
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbNewLine
		End If
		
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbNewLine
		End If
		' These three lines follow the list whatever is checked. With no boxes checked, the block
		' still has its header and trailer and is never empty.
		Setup = Setup & ":ATTRUSED=1" & vbNewLine
		Setup = Setup & ":ATTRDEFAULT=1" & vbNewLine
		Setup = Setup & ":ATTREND" & vbNewLine
		
		' The preview gets the complete Setup string. Unlike the Machine builders, nothing is
		' appended after this point.
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Return in the coordinate box sends focus to its own check box, chkCoord.
	''' </summary>
	Private Sub txtCoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCoord.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData holds the modifier flags above the key code, so this division gives the same 1,
		' 2 and 4 encoding as in the mouse handler.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Return Then
			chkCoord.Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Same Setup rebuild as txtCoord_TextChanged, triggered by customer name edits. TextChanged
	''' also fires when code sets the text, so programmatic updates rebuild the block too.
	''' </summary>
	Private Sub txtCustomerName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCustomerName.TextChanged
		Setup = "*-----------------------------------" & vbNewLine
		Setup = Setup & ":ATTRNAME=setup" & vbNewLine
		Setup = Setup & ":ATTRTYPE=LIST" & vbNewLine
		Setup = Setup & ":ATTRSEL=N" & vbNewLine
		Setup = Setup & ":ATTRTITLE=Setup" & vbNewLine
		
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbNewLine
		End If
		
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbNewLine
		End If
		
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbNewLine
		End If
		
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbNewLine
		End If
		
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbNewLine
		End If
		
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbNewLine
		End If
		
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbNewLine
		End If
		
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbNewLine
		End If
		
		
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbNewLine
		End If
		
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbNewLine
		End If
		
		
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbNewLine
		End If
		
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbNewLine
		End If
		
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbNewLine
		End If
		
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbNewLine
		End If
		
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbNewLine
		End If
		
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbNewLine
		End If
		
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbNewLine
		End If
		
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbNewLine
		End If
		Setup = Setup & ":ATTRUSED=1" & vbNewLine
		Setup = Setup & ":ATTRDEFAULT=1" & vbNewLine
		Setup = Setup & ":ATTREND" & vbNewLine
		
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Return in the customer name box sends focus to chkCustomerName.
	''' </summary>
	Private Sub txtCustomerName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtCustomerName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Return Then
			chkCustomerName.Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Same Setup rebuild again, triggered by edits to the date text, so the date entry's default
	''' always reflects the current text.
	''' </summary>
	Private Sub txtDate_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDate.TextChanged
		Setup = "*-----------------------------------" & vbNewLine
		Setup = Setup & ":ATTRNAME=setup" & vbNewLine
		Setup = Setup & ":ATTRTYPE=LIST" & vbNewLine
		Setup = Setup & ":ATTRSEL=N" & vbNewLine
		Setup = Setup & ":ATTRTITLE=Setup" & vbNewLine
		
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbNewLine
		End If
		
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbNewLine
		End If
		
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbNewLine
		End If
		
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbNewLine
		End If
		
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbNewLine
		End If
		
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbNewLine
		End If
		
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbNewLine
		End If
		
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbNewLine
		End If
		
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbNewLine
		End If
		
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbNewLine
		End If
		
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbNewLine
		End If
		
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbNewLine
		End If
		
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbNewLine
		End If
		
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbNewLine
		End If
		
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbNewLine
		End If
		
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbNewLine
		End If
		
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbNewLine
		End If
		
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbNewLine
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbNewLine
		End If
		Setup = Setup & ":ATTRUSED=1" & vbNewLine
		Setup = Setup & ":ATTRDEFAULT=1" & vbNewLine
		Setup = Setup & ":ATTREND" & vbNewLine
		
		txtSetupCode.Text = Setup
	End Sub
	''' <summary>
	''' Return in the date box sends focus to chkDate.
	''' </summary>
	Private Sub txtDate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtDate.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Return Then
			chkDate.Focus()
		End If
	End Sub
	''' <summary>
	''' The date box also handles KeyPress, sending Return to chkPartNumber. For one keystroke
	''' KeyDown is raised before KeyPress, so the two focus moves are attempted in that order.
	''' </summary>
	Private Sub txtDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDate.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkPartNumber.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The drill code preview turns read-only as soon as it gets focus, so typing cannot change the
	''' generated text shown there.
	''' </summary>
	Private Sub txtDrillCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDrillCode.Enter
		txtDrillCode.ReadOnly = True ' Lock the text box so cannot edit/modify it.
	End Sub
	
	''' <summary>
	''' Leave sets only Enabled. The ReadOnly flag set on Enter stays in place after focus moves on.
	''' </summary>
	Private Sub txtDrillCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtDrillCode.Leave
		txtDrillCode.Enabled = True
	End Sub
	
	''' <summary>
	''' The header code preview turns read-only on focus, following the same pattern as the drill
	''' code box.
	''' </summary>
	Private Sub txtHeaderCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHeaderCode.Enter
		txtHeaderCode.ReadOnly = True ' Lock the text box so cannot edit/modify it.
	End Sub
	
	''' <summary>
	''' Only Enabled is touched here. ReadOnly remains as Enter left it.
	''' </summary>
	Private Sub txtHeaderCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHeaderCode.Leave
		txtHeaderCode.Enabled = True
	End Sub
	
	
	''' <summary>
	''' txtMillCode is replaced, not appended to, with a separator and one LIBRARY line. For a
	''' library text of "ABC", the preview is the dashed line followed by ":LIBRARY=ABC".
	''' </summary>
	Private Sub txtLibrary_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.TextChanged
		txtMillCode.Text = "*-----------------------------------" & vbNewLine
		txtMillCode.Text = txtMillCode.Text & ":LIBRARY=" & txtLibrary.Text & vbNewLine
	End Sub
	
	''' <summary>
	''' A click writes the same two lines, so the preview is refreshed even when the text has not
	''' changed.
	''' </summary>
	Private Sub txtLibrary_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.Click
		txtMillCode.Text = "*-----------------------------------" & vbNewLine
		txtMillCode.Text = txtMillCode.Text & ":LIBRARY=" & txtLibrary.Text & vbNewLine
	End Sub
	
	''' <summary>
	''' Focus entry also refreshes the preview. Text change, click and entry therefore all leave
	''' txtMillCode in the same state.
	''' </summary>
	Private Sub txtLibrary_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.Enter
		txtMillCode.Text = "*-----------------------------------" & vbNewLine
		txtMillCode.Text = txtMillCode.Text & ":LIBRARY=" & txtLibrary.Text & vbNewLine
	End Sub
	
	''' <summary>
	''' Return in the library box sends focus to cboMillTools. The other keys pass through as in the
	''' other KeyPress handlers.
	''' </summary>
	Private Sub txtLibrary_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLibrary.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			cboMillTools.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Any loss of focus from the library box, including a click on another control, pulls focus to
	''' cboMillTools.
	''' </summary>
	Private Sub txtLibrary_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrary.Leave
		cboMillTools.Focus()
	End Sub
	
	''' <summary>
	''' The machine code preview turns read-only on focus. Its text comes only from the Machine
	''' builders in this part.
	''' </summary>
	Private Sub txtMachCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachCode.Enter
		txtMachCode.ReadOnly = True ' Lock the text box so cannot edit/modify it.
	End Sub
	
	''' <summary>
	''' Leave sets Enabled only, so ReadOnly remains set after the first visit.
	''' </summary>
	Private Sub txtMachCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachCode.Leave
		txtMachCode.Enabled = True
	End Sub
	
	''' <summary>
	''' Rebuilds Machine on every machine name edit. It produces the same four blocks in the same
	''' order as txtController_Enter, but the preview keeps a different block.
	''' </summary>
	Private Sub txtMachineName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.TextChanged
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		
		' The preview is assigned before the other three blocks are appended, so it holds only the
		' machine name block. txtMachCode therefore depends on whether this handler or
		' txtController_Enter ran last.
		txtMachCode.Text = Machine
		
		' The remaining three blocks copy txtController_Enter line for line. Both copies must stay
		' in sync so Machine has the same content whichever handler built it.
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=60" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
		Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
		Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
		Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
		Machine = Machine & ":ATTRUSED=1" & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=3" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
		Machine = Machine & "*-----------------------------------" & vbNewLine
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
		Machine = Machine & ":ATTRSEL=N" & vbNewLine
		Machine = Machine & ":ATTRINLEN=10" & vbNewLine
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
		Machine = Machine & ":ATTREND" & vbNewLine
	End Sub
End Class
