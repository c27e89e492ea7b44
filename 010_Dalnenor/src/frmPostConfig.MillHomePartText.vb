' Builds attribute-definition text for a machine post configuration from the form's text boxes and
' check boxes. Entering the mill Z-home box rebuilds the whole Machine string as
' separator-delimited ATTRNAME…ATTREND blocks, but shows only the Z-home block in txtMachCode. The
' operation-number, part-name and part-number boxes rebuild the Setup list on every text change
' and show it in txtSetupCode. The two txtMMisc boxes write a single ":C:" line into txtMiscCode
' for whichever box was last entered or edited. KeyPress and KeyDown handlers turn Enter into
' focus moves so the user can step through the fields, and each rebuild overwrites Machine or
' Setup rather than appending to it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs each time focus enters the Z-home box, so Machine reflects the check boxes and text
	''' boxes as they stand at that moment. Later edits elsewhere are not picked up until the box is
	''' entered again, and a Z-home value typed after entry appears only on the next entry.
	''' </summary>
	Private Sub txtMillHome_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMillHome.Enter
		
		
		' Clearing first makes each entry rebuild Machine from scratch instead of adding a second
		' copy of every block.
		Machine = ""
		' Every block opens with this dashed separator line and closes with ":ATTREND", and each
		' field sits on its own CRLF-terminated line.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The default is copied verbatim from the box, so a machine name of MILL1 yields
		' ":ATTRDEFAULT=MILL1".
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
		' Same layout as the machine-name block; only the name, the short label, the prefix token
		' and the box it reads differ.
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
		' Unlike the two character blocks, the Z-home and traverse blocks carry only the
		' descriptor fields, with no CODETYPE, word-address, places, unit or ATTRUSED lines.
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=3" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
		' A box holding 2.5 writes ":ATTRDEFAULT=2.5"; the ATTRINLEN of 3 above is a fixed value,
		' not derived from this text.
		Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		' txtMachCode is cleared here, between the Machine blocks, so it shows just the Z-home
		' block below; the traverse block and the optional blocks go into Machine only.
		txtMachCode.Text = "" 
		
		' These nine lines match the Z-home block appended to Machine above, so changing one copy
		' means changing the other to keep the display and Machine in step.
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=MILL Z HOME" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=3" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Z Home" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf

		' Appended after Z home, so the block order in Machine is machine name, controller, Z
		' home, traverse, then any checked optional blocks.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		' The optional blocks test for Checked exactly, so an Indeterminate box leaves its block
		' out; the Setup handlers below instead accept any non-zero state. Each of the six tests
		' is independent, so any subset of the blocks can appear, always in this fixed order.
		If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
			Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
			' The version and library blocks add a VAR line and ATTRSPACES=YES, which the machine
			' and controller blocks do not have.
			Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		' The version-date block reads txtCAMWorksVersionDate and can appear with or without the
		' version block above, since the two tests are separate.
		If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf
			Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
			Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
			Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
			Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		
		If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf
			Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
			Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		
		If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
			' The license-number and expiration blocks take no value from any text box, and they
			' have no VAR or ATTRSPACES line.
			Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		
		' This block is appended last, after the license-number block, when
		' chkLicenseExperationDate is checked.
		If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
			Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
	End Sub
	
	
	''' <summary>
	''' Asc gives 13 for a carriage return, which equals Keys.Enter, so pressing Enter moves focus
	''' on to the traverse-rate box.
	''' </summary>
	Private Sub txtMillHome_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMillHome.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			txtTraverse.Focus()
		End If
		' Writing the code back leaves the character unchanged. Only a code of zero marks the key
		' handled, so the Enter is not cancelled after focus has been sent on.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Entering the code display makes it read-only, so its generated text cannot be typed over
	''' while it has focus.
	''' </summary>
	Private Sub txtMiscCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Enter
		txtMiscCode.ReadOnly = True
	End Sub
	
	
	Private Sub txtMiscCode_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMiscCode.Leave
		txtMiscCode.Enabled = True
		
	End Sub
	
	Private Sub txtMMisc_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMMisc.TextChanged
		' GetIndex maps the sender back to its position in the txtMMisc control array. Only
		' indexes 1 and 2 are handled, so any other member leaves txtMiscCode as it was.
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		If Index = 1 Then
			' The code box is replaced, not appended to, so it holds the line for whichever box
			' changed last; typing 0.5 into box 1 gives ":C: LAST_PRELOAD=0.5".
			txtMiscCode.Text = ":C: LAST_PRELOAD=" & txtMMisc(1).Text & vbCrLf
		End If
		If Index = 2 Then
			txtMiscCode.Text = ":C: COMP_OFFSET=" & txtMMisc(2).Text & vbCrLf
		End If
	End Sub
	
	
	''' <summary>
	''' Repeats the TextChanged logic on entry, so the code box switches to the focused member's
	''' line before anything is typed.
	''' </summary>
	Private Sub txtMMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMMisc.Enter
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		If Index = 1 Then
			txtMiscCode.Text = ":C: LAST_PRELOAD=" & txtMMisc(1).Text & vbCrLf
		End If
		If Index = 2 Then
			txtMiscCode.Text = ":C: COMP_OFFSET=" & txtMMisc(2).Text & vbCrLf
		End If
	End Sub
	
	Private Sub txtMMisc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMMisc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		' Enter toggles focus between the two members: box 1 goes to box 2, and box 2 goes back to
		' box 1. The key itself is not cancelled, because the handled flag depends only on a zero
		' code.
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			If Index = 1 Then txtMMisc(2).Focus()
			If Index = 2 Then txtMMisc(1).Focus()
			
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub txtMMisc_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMMisc.Leave
		Dim Index As Short = txtMMisc.GetIndex(eventSender)
		' Leaving index 2 sends focus on to optIpm unless focus is going to index 1. Leaving
		' index 1 lets focus go where the user sent it.
		If Index = 2 And Not txtMMisc(1).Focused Then
			optIpm.Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Every keystroke rebuilds the whole Setup block from the current check boxes, so the block
	''' matches the form no matter which field changed.
	''' </summary>
	Private Sub txtOperationNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOperationNumber.TextChanged
		
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		' With Option Strict Off the CheckState enum converts to Boolean. Unchecked (0) is False,
		' while Checked (1) and Indeterminate (2) are both True, so either non-clear state adds
		' the entry.
		If chkSetupProNum.CheckState Then
			' Each checked item adds a pair of lines, the list label and then its default from the
			' matching box; entries always come out in this code order.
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
		
		' Example: with only program number and date checked, the block has the five header lines,
		' four list lines and these three closing lines, twelve lines in all.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		' txtSetupCode shows the result; all three TextChanged handlers produce the same text for
		' the same form state.
		txtSetupCode.Text = Setup
		
	End Sub
	
	
	''' <summary>
	''' Shift comes from the modifier bits: Keys.Shift is &amp;H10000, Control &amp;H20000 and Alt
	''' &amp;H40000. Shift+Enter gives KeyData &amp;H1000D, and integer division by &amp;H10000
	''' yields 1. The Enter test looks only at KeyCode, so a modified Enter also moves focus.
	''' </summary>
	Private Sub txtOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtOperationNumber.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			' Focus goes to the check box that includes this field in Setup, so the user can
			' toggle it next.
			chkOperationNumber.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same rebuild as the operation-number handler, fired by the part-name box. Text typed here
	''' appears as the "job name" default only while chkPartName is checked.
	''' </summary>
	Private Sub txtPartName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartName.TextChanged
		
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
	''' Enter sends focus to chkPartName; the modifier value is computed as in the operation-number
	''' handler.
	''' </summary>
	Private Sub txtPartName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPartName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkPartName.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same setup block as the other two TextChanged handlers, including head length and max arc dev.
	''' </summary>
	Private Sub txtPartNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartNumber.TextChanged
		
		' Resetting Setup to the separator line discards the previous build, so toggling boxes and
		' retyping never duplicates entries.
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
			' With part number A-100 and chkPartNumber checked, this pair writes ":ATTRLIST=part
			' number" followed by ":ATTRLISTDEF=A-100".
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
		
		' Like the operation-number and part-name handlers, this one includes head length and
		' max arc dev.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		
		' The display is replaced in one assignment, so it never shows a partly built block.
		txtSetupCode.Text = Setup
	End Sub
	
	
	''' <summary>
	''' Enter sends focus to chkPartNumber, following the same pattern as the other two KeyDown
	''' handlers.
	''' </summary>
	Private Sub txtPartNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPartNumber.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkPartNumber.Focus()
		End If
	End Sub
End Class
