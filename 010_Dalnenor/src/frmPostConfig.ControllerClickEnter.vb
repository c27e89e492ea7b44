Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' This handler builds the attribute blocks into Machine and the controller block alone into
	''' txtMachCode. Its body matches txtController_Enter line for line. A change to one must be
	''' made in the other, or the output would depend on whether the box was reached by mouse or by
	''' keyboard.
	''' </summary>
	Private Sub txtController_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Click
		
		
		
		' Machine is rebuilt from empty on every call, so repeated clicks replace the previous
		' text rather than append to it.
		Machine = ""
		' Every block opens with the dashed separator line and closes with :ATTREND. Every line,
		' the last included, ends in vbCrLf.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		' MACHINE NAME is always the first block in Machine and CONTROLLER_TYPE the second. The Z
		' home block, the traverse rate block and any checked optional blocks follow, in that
		' order, after the txtMachCode section.
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		' Every block in both handlers uses ATTRTYPE=DESCRIPTOR. Only ATTRVTYPE changes: CHARACTER
		' for the text blocks, DECIMAL for Z home and traverse rate.
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		' ATTRSEL=N is written in every block, and no form control changes it.
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		' The 60 is only written out as a value. txtMachineName.Text is never cut to that length,
		' so a 70-character name still appears whole in the ATTRDEFAULT line.
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' Field text is inserted as typed, with no trimming. For example, MILL1 in txtMachineName
		' gives ":ATTRDEFAULT=MILL1", and an empty box gives a bare ":ATTRDEFAULT=" line.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
		' CODETYPE=FORMAT starts the formatting lines that every CHARACTER block carries: the two
		' word addresses, the two place counts, the unit flag and ATTRUSED.
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		' Each BEF value opens with "|(|" and puts "|" where its label has a space. For example,
		' the expiration block writes "|(|SYSTEM|LICENSE|EXPIRATION|DATE=". The matching AFT value
		' is "|)" in every block.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		' LEFT_PLACES and RIGHT_PLACES are both 0 in every FORMAT block, whatever the field holds.
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		' ATTRUSED=1 is the last line before ATTREND in each FORMAT block. The two DECIMAL blocks
		' have no ATTRUSED line.
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		' The CONTROLLER_TYPE block starts here. From here to its ATTREND the text must match the
		' txtMachCode copy below and both copies in txtController_Enter, which makes four places
		' in all.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
		' A click inside the box while it already has focus raises Click without Enter. So here
		' the line picks up any text typed since focus arrived, which the Enter handler cannot
		' see.
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		' The controller label is a single word, so its BEF value has no inner "|" separators.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		' Machine is not changed while txtMachCode is rebuilt below, so the Z home separator is
		' appended directly after this ATTREND.
		Machine = Machine & ":ATTREND" & vbCrLf
		'********************************************************************
		txtMachCode.Text = ""
		' txtMachCode gets only the CONTROLLER_TYPE block, the same text as the second block of
		' Machine; the other blocks never appear in it. Each step reassigns Text, so the box is
		' rewritten once per line.
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
		' A change to any line of the controller block in Machine above must be copied here too.
		' Otherwise txtMachCode and Machine would show different text for the same block.
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbCrLf
		' Both copies read txtController.Text in the same call, with no user input in between, so
		' they always carry the same default.
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
		' After this ATTREND, txtMachCode holds exactly 16 lines, each ending in vbCrLf.
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		'********************************************************************
		Machine = Machine & "*-----------------------------------" & vbCrLf
		' The Z home and traverse rate blocks are DECIMAL and carry no CODETYPE, word address,
		' places or unit lines, so ATTREND follows ATTRDEFAULT directly.
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
		' From here on only Machine grows. txtMachCode is not touched again in this handler.
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		' DECIMAL names the value type only. txtMillHome.Text is not checked, so a value such as
		' "abc" is written as typed.
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		' Input lengths differ per block: 3 here, 10 for traverse rate, 60 for machine name and
		' controller type, and 30 for each optional block.
		Machine = Machine & ":ATTRINLEN=3" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
		Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		' The traverse rate block always comes after Z home and before any optional block.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
		' ATTRINLEN=10 is only written, not applied. With 12 characters in txtTraverse, the line
		' still carries all 12.
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
        ' Only CheckState.Checked adds a block; a box in the Indeterminate state counts as
        ' cleared.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
            ' Each of the six optional blocks is tested against its own check box, so any subset
            ' can appear. They always come in this order: version, version date, library version,
            ' library subversion, system license, expiration date. For example, checking only the
            ' library version and expiration date boxes appends exactly those two blocks, in that
            ' order.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
            ' If txtCAMWorksVersion is empty, the block is still written, with a bare ATTRDEFAULT
            ' line. Only the check box decides whether the block appears.
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' In this block the BEF value says "CAMWORKS|VERSION" while ATTRSHORT is only
            ' "Version", so the two labels differ.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            ' Only the four version and library blocks carry VAR and ATTRSPACES lines; the two
            ' license blocks have neither.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            ' In each of the four blocks that have it, ATTRSPACES=YES sits between RIGHT_PLACES
            ' and UNITFLAG.
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
        ' This test does not depend on the one before it, so the version date block can be written
        ' without the version block.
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
            ' This VAR value keeps its space, as does "CAMWORKS VERSION", while the two library
            ' VAR values use underscores. Each is written exactly as given.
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
            ' Here VAR uses an underscore, but the ATTRNAME a few lines above uses a space,
            ' "LIBRARY VERSION".
            Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
        ' The subversion block reads txtLibrarySubVersion, a separate box from the library version
        ' field, and has its own check box.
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
        ' No text box feeds this block, so checking it always adds the same 16 lines.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
            ' The license blocks read no field, so their ATTRDEFAULT line is always written empty.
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
        ' This is the last optional block. When it is checked, its ATTREND ends Machine. When it
        ' is cleared, Machine ends with the last earlier block written, which is at least the
        ' traverse rate block.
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
	''' Enter fires when focus arrives, before any typing in this box. So txtController.Text here is
	''' the value it held on arrival, and later edits reach Machine only on the next Click or Enter.
	''' Clicking into the box from another control raises Enter and then Click, so the same text is
	''' built twice with the same result.
	''' </summary>
	Private Sub txtController_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtController.Enter
		
		' This is the same reset and the same blocks, in the same order, as in
		' txtController_Click.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' Enter fires after focus leaves the previous control. A name typed into txtMachineName
		' just before tabbing into txtController is therefore already included in this line.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		' The controller block in Machine is the same here as in the Click handler: 16 lines from
		' this separator to its ATTREND.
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
		'********************************************************************
		txtMachCode.Text = ""
		' Earlier contents of txtMachCode are replaced entirely, so whatever a previous Click or
		' Enter wrote there is discarded before the same block is written again.
		txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=60" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Controller Type" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
		txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		'********************************************************************
		Machine = Machine & "*-----------------------------------" & vbCrLf
		' As in the Click handler, Z home follows CONTROLLER_TYPE directly in Machine, because the
		' txtMachCode lines between them write only to the text box.
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=3" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
		' A Z home value typed before focus reached txtController is included here. A value typed
		' afterwards reaches Machine only when txtController gets Enter or Click again.
		Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		' The traverse rate block is again 9 lines long, the same as the Z home block above.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
        ' The optional blocks here must stay in step with the Click handler, both in content and
        ' in order.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
            ' Each of these six tests reads its check box at the moment focus enters
            ' txtController. Toggling a box later does not change Machine until the next Click or
            ' Enter.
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
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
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
        ' The library version and subversion blocks each read their own text box and check box, so
        ' either can be written without the other.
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
        ' Here too the license blocks write an empty ATTRDEFAULT, the same as in the Click
        ' handler.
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
        ' With every box cleared, Machine ends at 50 lines: 16 each for machine name and
        ' controller, and 9 each for Z home and traverse rate. Each version or library block adds
        ' 18 lines and each license block 16, so with all six checked Machine has 154 lines.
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
	''' Enter (13) moves focus to txtMillHome but is not marked handled, so the key still reaches
	''' txtController. The only key suppressed here is a NUL character, the one case that gives
	''' KeyAscii 0.
	''' </summary>
	Private Sub txtController_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtController.KeyPress
		' Asc gives the character code. Enter arrives as 13, the same number as Keys.Return, so
		' the key enum can be compared with this character code.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Enter in the controller box moves focus to the Z home box, whose value fills the
			' block that follows CONTROLLER_TYPE in Machine.
			txtMillHome.Focus()
		End If
		' The character is written back from the value read above, so every key except NUL passes
		' through unchanged.
		eventArgs.KeyChar = Chr(KeyAscii)
		' Setting Handled to True stops the text box from inserting the character. For every other
		' key, Handled is left as it came in.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Button is the only converted value the test below uses. The cursor test reads Me.Cursor,
	''' which is the form's cursor, not txtController's.
	''' </summary>
	Private Sub txtController_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles txtController.MouseUp
		' Integer division turns the MouseButtons flag into a VB6-style number. Left &H100000
		' gives 1, Right &H200000 gives 2 and Middle &H400000 gives 4.
		Dim Button As Short = eventArgs.Button \ &H100000
		' Modifiers are scaled the same way. Shift &H10000 gives 1, Control &H20000 gives 2, Alt
		' &H40000 gives 4, and Shift with Control gives 3.
		Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
		' Pointer positions are converted from pixels to twips, the coordinate unit of VB6 forms.
		Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
		' At 96 DPI one pixel is 15 twips, so a position of 10 pixels gives 150.
		Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
		' Is compares references, so this matches only when Me.Cursor was set from Cursors.Help.
		' Only a left-button release restores the default cursor; other buttons leave the Help
		' cursor in place.
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then
			' A right-button release gives Button 2 and fails this test, so the Help cursor stays
			' until a left-button release.
			If Button = 1 Then
				' This sets the cursor on the whole form, because Me is the form.
				Me.Cursor = System.Windows.Forms.Cursors.Default
			End If
		End If
	End Sub
	
End Class
