' Builds a block of attribute-definition text in the form's shared Machine string from the form's
' text boxes and check boxes. It also shows the traverse-rate block by itself in txtMachCode. The
' Enter handler rebuilds both from scratch. The Leave handler runs Enter again, so the last edits
' in txtTraverse are captured, then moves focus to the machine name box. Pressing Return in
' txtTraverse also moves focus to the machine name box, which raises Leave and so triggers the
' rebuild. Machine is overwritten on every call, so whatever reads it gets the state from the most
' recent focus change.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Appends blocks in a fixed order: machine name, controller type, Z home and traverse rate,
	''' then the optional version and license blocks. Each block opens with a dashed separator line
	''' and closes with ":ATTREND". Every line ends in vbCrLf, so the result is CRLF-separated text
	''' that ends with a trailing CRLF.
	''' </summary>
	Private Sub txtTraverse_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Enter
		
		' The reset makes each call replace Machine rather than extend it. Leave calls this
		' handler as well, so without the reset every focus change would add another copy of all
		' the blocks.
		Machine = ""
		
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The text box value is inserted verbatim. An empty box gives the line ":ATTRDEFAULT="
		' with nothing after the equals sign.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		' The word-address strings, including their pipe characters, are written literally. No
		' part of them is built from user input.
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
		' The controller block mirrors the machine name block line for line. Only the name, short
		' label, default source and word-address text differ.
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
		' The two DECIMAL blocks (Z home and traverse rate) end right after ATTRDEFAULT. They
		' carry no CODETYPE, word-address, places, unit or ATTRUSED lines, unlike the CHARACTER
		' blocks.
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
		' The traverse text is read when focus arrives and again when it leaves, so anything typed
		' reaches Machine. For example, "400" here gives the line ":ATTRDEFAULT=400".
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		' txtMachCode repeats the traverse-rate block text separately from Machine. A change to
		' the block's lines must be made in both places, or the displayed text and Machine will
		' disagree.
		txtMachCode.Text = ""
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=DECIMAL" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=10" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Traverse Rate" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf

        ' An optional block is added only when its box is exactly Checked, so an Indeterminate
        ' state counts as off. The output order is always the order of these If statements,
        ' whatever order the boxes were ticked in.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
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
            ' The VAR values are written exactly as given. This block and the version date block
            ' use a space, while the two library blocks use an underscore.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            ' ATTRSPACES=YES appears only in the four version-related blocks, not in the two
            ' license blocks below.
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If

        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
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

        If chkLibraryVersion.CheckState = CheckState.Checked Then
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

        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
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

        ' Both license blocks always write an empty ATTRDEFAULT, because no text box is read for
        ' them. Their content depends only on the check boxes.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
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

        ' This is the last block appended. When no optional box is checked, Machine ends with the
        ' traverse-rate block's ":ATTREND" line.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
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
	''' Return moves focus out of the box; every other key passes through unchanged. For example,
	''' typing "4" gives KeyAscii 52, which is written back as "4" and not marked handled.
	''' </summary>
	Private Sub txtTraverse_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTraverse.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Keys.Return has the value 13, the carriage-return code, so comparing it against the
		' character code detects the Enter key.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Moving focus here raises txtTraverse.Leave. That rebuilds Machine with the current
			' text and then focuses txtMachineName again.
			txtMachineName.Focus()
		End If
		' Nothing changes KeyAscii between the read and this write, so the original character is
		' restored as is.
		eventArgs.KeyChar = Chr(KeyAscii)
		' Handled becomes True only when the incoming character is Chr(0). For every other key,
		' including Return, the character still reaches the text box.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' The rebuild runs before the focus call, so Machine already holds the final traverse text
	''' when focus moves on. After a Return press, focus is already going to txtMachineName, and
	''' this second Focus call targets the same control.
	''' </summary>
	Private Sub txtTraverse_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTraverse.Leave
		txtTraverse_Enter(eventSender, eventArgs)
		txtMachineName.Focus()
	End Sub
End Class
