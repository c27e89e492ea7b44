' Event handlers of the configuration form turn values typed into text boxes into lines of
' attribute-definition text and show them in preview boxes. Machine-related handlers rebuild the
' shared Machine string from nothing each time. They write it as four blocks (machine name,
' controller type, Z home, traverse rate), each opened by a dashed line and closed by :ATTREND.
' Every rebuild reads the current text of all four input boxes, so the result does not depend on
' which of these handlers fired or in what order. The preview box txtMachCode shows only the block
' for the box being worked on. Header and miscellaneous boxes write single key=value lines
' instead, and the Return key moves focus along a fixed path of fields.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
#End Region 
	
	''' <summary>
	''' Clicking the machine-name box regenerates the whole Machine string from txtMachineName,
	''' txtController, txtMillHome and txtTraverse; the Enter handler below and the txtMillHome
	''' handlers repeat the same text, so a change to the block format has to be made in every copy.
	''' </summary>
	Private Sub txtMachineName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Click
		
        ' Clearing first makes the rebuild repeatable: clicking twice gives the same text rather
        ' than four more blocks appended to the old ones.
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The box text is inserted as typed, with no trimming or checks; e.g. a name of VMC1 gives
        ' the line ":ATTRDEFAULT=VMC1", and an empty box gives ":ATTRDEFAULT=" with nothing after
        ' the equals sign.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' The name and controller blocks carry format fields (word address before and after, zero
        ' left and right places, no unit conversion) that the Z home and traverse blocks do not
        ' have.
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        ' The preview is taken here, after the first block's :ATTREND, so txtMachCode shows only
        ' the machine name block while Machine goes on to hold all four blocks.
        txtMachCode.Text = Machine
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        ' Controller text is read here even though the event came from the machine-name box, so
        ' the stored string always reflects both boxes at once.
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        ' Input length here is 3, against 60 for the two character blocks and 10 for the traverse
        ' rate.
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        ' An empty Z home box leaves ":ATTRDEFAULT=" with no value; nothing here converts or
        ' range-checks the decimal text.
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

	End Sub
	
	''' <summary>
	''' Entering the box by keyboard or mouse runs the same rebuild as the click handler, so the
	''' preview is current as soon as the field gets focus, before any typing.
	''' </summary>
	Private Sub txtMachineName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Enter
		
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        ' As in the click handler, the preview is captured after the first block only.
        txtMachCode.Text = Machine
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Pressing Return in the machine-name box sends focus to txtController, so Return acts like a
	''' tab to the next field.
	''' </summary>
	Private Sub txtMachineName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMachineName.KeyPress
		' The key character is turned into its character code so it can be compared with
		' Keys.Return, whose value 13 is the carriage-return code.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			txtController.Focus()
		End If
		
		' KeyAscii is not changed above, so this writes back the same character; Handled becomes
		' True only when the incoming character code is 0, and Return itself still reaches the
		' text box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' Every edit to the maximum-line box replaces the header preview with one line; e.g. typing 80
	''' gives ":MAXIMUM_LINE=80" followed by CRLF.
	''' </summary>
	Private Sub txtMaxLine_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.TextChanged
		
		' Clearing before appending means the preview holds only the latest value, never one line
		' per keystroke.
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Click and Enter repeat the TextChanged logic so the preview is shown when the box is
	''' reached, even if its text has not changed.
	''' </summary>
	Private Sub txtMaxLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.Click
		
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
		
	End Sub
	
	Private Sub txtMaxLine_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.Enter
		
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Focusing the 3D code preview makes it read-only, so the generated text can be selected but
	''' not edited.
	''' </summary>
	Private Sub txtMill3DCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMill3DCode.Enter
		
		txtMill3DCode.ReadOnly = True
		
	End Sub
	
	''' <summary>
	''' Leaving sets Enabled, not ReadOnly; nothing in these handlers sets ReadOnly back to False,
	''' so the box stays read-only after its first focus.
	''' </summary>
	Private Sub txtMill3DCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMill3DCode.Leave
		
		txtMill3DCode.Enabled = True
		
	End Sub
	
	''' <summary>
	''' Same pattern as the 3D preview: read-only on entry, Enabled set to True on exit.
	''' </summary>
	Private Sub txtMillCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMillCode.Enter
		
		txtMillCode.ReadOnly = True
		
	End Sub
	
	Private Sub txtMillCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMillCode.Leave
		
		txtMillCode.Enabled = True
		
	End Sub
	
	''' <summary>
	''' Runs on every change to the Z home text, so each keystroke rebuilds Machine in full and
	''' refreshes the preview; e.g. typing 1 then 0 rebuilds twice, the second time with
	''' ":ATTRDEFAULT=10".
	''' </summary>
	Private Sub txtMillHome_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMillHome.TextChanged
		
        ' Unlike the machine-name handlers, txtMachCode is not copied from Machine here; it gets
        ' its own copy of the Z home block further down.
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        ' The preview is built by appending line by line to txtMachCode.Text; each assignment
        ' replaces the box content, and starting from an empty string keeps older preview text
        ' from surviving.
        txtMachCode.Text = ""
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=MILL Z HOME" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=3" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Z Home" & vbCrLf
        ' This line must match the Z home block written into Machine above; the two copies are
        ' built separately, so changing one format without the other makes the preview differ from
        ' the stored text.
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
        ' The traverse block is appended after the preview is written, so the preview never
        ' contains it but Machine always ends with it.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Click runs the same full rebuild as TextChanged, so the Z home preview appears as soon as
	''' the box is clicked.
	''' </summary>
	Private Sub txtMillHome_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMillHome.Click
		
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        txtMachCode.Text = ""
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=MILL Z HOME" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=3" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Z Home" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Third copy of the Z home rebuild, for focus that arrives by keyboard or mouse without a text
	''' change.
	''' </summary>
	Private Sub txtMillHome_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMillHome.Enter
		
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        txtMachCode.Text = ""
        txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=MILL Z HOME" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=3" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Z Home" & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Return in the Z home box moves focus to txtTraverse; any other key passes through unchanged,
	''' as in the machine-name handler.
	''' </summary>
	Private Sub txtMillHome_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMillHome.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			txtTraverse.Focus()
		End If
		
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' The miscellaneous-code preview follows the same read-only-on-entry, enable-on-exit pattern
	''' as the other preview boxes.
	''' </summary>
	Private Sub txtMiscCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Enter
		
		txtMiscCode.ReadOnly = True
		
	End Sub
	
	Private Sub txtMiscCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Leave
		
		txtMiscCode.Enabled = True
		
	End Sub
	
	''' <summary>
	''' txtMMisc is a control array; GetIndex maps the sender to its element number so one handler
	''' serves all elements.
	''' </summary>
	Private Sub txtMMisc_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMMisc.TextChanged
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		
		' Element 1 gives the last preload line and element 2 the rapid feedrate line; e.g. 500 in
		' element 2 gives ":C: RAPID_FEEDRATE=500". Any other index leaves txtMiscCode as it was.
		If Index = 1 Then
			' This is an assignment, not an append, so the preview shows only the line for the
			' element last edited, never both.
			txtMiscCode.Text = ":C: LAST_PRELOAD=" & txtMMisc(1).Text & vbCrLf
		End If
		
		If Index = 2 Then
			txtMiscCode.Text = ":C: RAPID_FEEDRATE=" & txtMMisc(2).Text & vbCrLf
		End If
		
	End Sub
	
	''' <summary>
	''' Entering an element shows its line straight away, using the same index mapping as
	''' TextChanged.
	''' </summary>
	Private Sub txtMMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMMisc.Enter
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		
		If Index = 1 Then
			txtMiscCode.Text = ":C: LAST_PRELOAD=" & txtMMisc(1).Text & vbCrLf
		End If
		
		If Index = 2 Then
			txtMiscCode.Text = ":C: RAPID_FEEDRATE=" & txtMMisc(2).Text & vbCrLf
		End If
		
	End Sub
	
	''' <summary>
	''' Return moves focus between the two elements, from 1 to 2 and from 2 back to 1; for other
	''' indices it does nothing.
	''' </summary>
	Private Sub txtMMisc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMMisc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				txtMMisc(2).Focus()
			End If
			If Index = 2 Then
				txtMMisc(1).Focus()
			End If
		End If
		
		' As in the other key handlers, the character is written back unchanged and only code 0 is
		' marked handled.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' When element 2 loses focus to anything other than element 1, focus is moved on to optIpm; if
	''' element 1 already holds focus at that moment, focus stays there.
	''' </summary>
	Private Sub txtMMisc_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMMisc.Leave
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		
		If Index = 2 AndAlso Not txtMMisc(1).Focused Then
			optIpm.Focus()
		End If
		
	End Sub
	
End Class
