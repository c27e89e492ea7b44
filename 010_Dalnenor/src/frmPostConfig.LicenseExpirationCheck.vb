' Two event handlers on the form. The first runs when chkLicenseExperationDate is toggled and
' rebuilds the Machine string from scratch out of the machine text boxes and the state of several
' checkboxes. That string is a series of attribute blocks, each opening with a dashed separator
' line, holding ":KEY=VALUE" lines and closing with ":ATTREND", with every line ending in vbCrLf.
' The same handler also either writes the expiration block alone into txtMachCode or empties it.
' The second handler refills lstSectionList with a fixed set of world-coordinate section names and
' resets SectionCount, so both start fresh each time that option is selected.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Machine is rebuilt only here, so it shows the text boxes and the other checkboxes as they
	''' are at the moment of this toggle. Changing, say, chkCAMWorksVersion afterwards does not
	''' change Machine until this box is toggled again. Both branches emit the same base and
	''' optional blocks. Only the checked branch adds the expiration block and fills txtMachCode.
	''' </summary>
	Private Sub chkLicenseExperationDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLicenseExperationDate.CheckedChanged
		
		' The Checked property is True for both the Checked and the Indeterminate states, so an
		' indeterminate box also takes this branch. The inner test further down then tells those
		' two states apart.
		If chkLicenseExperationDate.Checked = True Then
			' Starting from an empty string makes each toggle replace the previous text instead of
			' appending to it. A second toggle therefore never duplicates blocks.
			Machine = ""
			' The machine name block runs from this separator to its ":ATTREND" and has 16 lines.
			' For example, txtMachineName = "VF2" yields the line ":ATTRDEFAULT=VF2".
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=60" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
			' The text box value is inserted exactly as typed. An empty box gives a bare
			' ":ATTRDEFAULT=" line rather than omitting the line.
			Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			' The before and after word-address values are written literally, pipe characters
			' included. The machine name and controller blocks differ only in name, short label,
			' default source and this "before" value.
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
			Machine = Machine & "*-----------------------------------" & vbCrLf
			' The controller block uses the same 16-line layout and the same 60-character
			' ATTRINLEN as the machine name block, with its default taken from txtController.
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
			' The Mill Z Home and Traverse Rate blocks are shorter: DECIMAL value type and only
			' nine lines each. They have no CODETYPE, word-address, place, unit-flag or ATTRUSED
			' lines. Their ATTRINLEN values differ: 3 here and 10 for traverse.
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
			' This is the last base block. After it Machine always holds 16 + 16 + 9 + 9 = 50
			' lines, whatever the checkboxes say.
			Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
			
			
			
			
			' Optional blocks are appended in a fixed order: CAMWorks version, version date,
			' library version, library subversion, system license, then expiration. Reordering
			' these If blocks reorders the output. Comparing CheckState to Checked excludes the
			' Indeterminate state, so an indeterminate box adds nothing.
			If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
				Machine = Machine & "*-----------------------------------" & vbCrLf
				Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
				Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
				Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
				Machine = Machine & ":ATTRSEL=N" & vbCrLf
				Machine = Machine & ":ATTRINLEN=30" & vbCrLf
				Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
				' Each of the four version-style blocks takes its default from its own text box.
				' Each is 18 lines long, because these blocks also carry ":VAR=" and
				' ":ATTRSPACES=YES" lines.
				Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
				Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
				Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
				' VAR values are not written consistently across blocks. The two CAMWorks blocks
				' use a space ("CAMWORKS VERSION", "VERSION DATE"), while the library blocks use
				' an underscore ("LIBRARY_VERSION"). Each string is emitted exactly as it stands.
				Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
				Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
				Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
				Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
				Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
				Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
				Machine = Machine & ":ATTRUSED=1" & vbCrLf
				Machine = Machine & ":ATTREND" & vbCrLf
			End If
			' With only chkCAMWorksVersion and this box checked, Machine grows to 50 + 18 + 18 =
			' 86 lines.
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
			' Unlike the version blocks, the system license block always writes an empty default
			' and reads no text box. It has no VAR or ATTRSPACES line, giving 16 lines.
			If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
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
			' This re-tests the same box that chose the outer branch. It passes only when the
			' state is Checked, not Indeterminate. In the indeterminate case the expiration block
			' is skipped and txtMachCode is left holding whatever it had before.
			If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
				' The expiration block is 16 lines with an empty default, laid out like the system
				' license block. When every optional box is checked, Machine ends at 50 + 4 × 18 +
				' 16 + 16 = 154 lines.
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
				' txtMachCode is cleared and then given only the expiration block, not the whole
				' Machine string. Its 16 lines must match the block appended to Machine just
				' above, so a change to one copy needs the same change in the other.
				txtMachCode.Text = ""
				
				
				' Each line is appended by reassigning the Text property, so the control's text is
				' replaced once per line. The final content is the same as building the block
				' first and assigning it once.
				txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=System License Expiration Date" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
				txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
			End If
		Else
			' The unchecked branch repeats the checked branch's base blocks and four version
			' blocks plus the system license block, but never adds the expiration block. Edits to
			' any shared block must be made in both branches, or the output will depend on which
			' way the box was toggled.
			Machine = ""
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=60" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
			' As in the other branch, an empty txtMachineName leaves ":ATTRDEFAULT=" with nothing
			' after it.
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
			' The same two short DECIMAL blocks as in the checked branch. With no optional box
			' checked, Machine again ends at 50 lines here.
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
			' The optional blocks here follow the same order and content as the checked branch.
			' They are tested by CheckState, so indeterminate boxes add nothing.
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
				Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
				Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
				Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
				Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
				Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
				Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
				Machine = Machine & ":ATTRUSED=1" & vbCrLf
				Machine = Machine & ":ATTREND" & vbCrLf
			End If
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
			' The system license block can still be emitted here. It is the last block this branch
			' can add, so Machine never contains the expiration attribute after unchecking.
			If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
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
			' Emptying txtMachCode removes the expiration block it received when the box was last
			' checked. It is emptied even if it was never filled.
			txtMachCode.Text = ""
		End If
	End Sub
	
	
	
	''' <summary>
	''' The handler rebuilds the section list whenever optWorldCoordinates becomes checked,
	''' discarding whatever entries the list held before.
	''' </summary>
	Private Sub optWorldCoordinates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWorldCoordinates.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking. Only the change to checked does
        ' anything; unchecking leaves the list and SectionCount as they were.
        If optWorldCoordinates.Checked Then
            ' Clearing the list and zeroing SectionCount together keeps them starting from the
            ' same empty state. Without the clear, selecting the option twice would list every
            ' name twice.
            lstSectionList.Items.Clear()
            SectionCount = 0
            ' Seventeen fixed names are added in this order, so they take indexes 0 to 16 as
            ' written. For example, "World Drilling Cycle" lands at index 4 and "World Fine Boring
            ' Cycle" at index 16.
            lstSectionList.Items.Add("First World Rapid Move Mill")
            lstSectionList.Items.Add("World Rapid Move Mill")
            lstSectionList.Items.Add("World Pecking Return")
            lstSectionList.Items.Add("World Drilling Retract")
            lstSectionList.Items.Add("World Drilling Cycle")
            lstSectionList.Items.Add("World Spot Drilling Cycle")
            lstSectionList.Items.Add("World Pecking Cycle")
            lstSectionList.Items.Add("World Variable Pecking Cycle")
            lstSectionList.Items.Add("World Tapping Cycle")
            lstSectionList.Items.Add("World Reaming cycle")
            lstSectionList.Items.Add("World Boring Cycle")
            lstSectionList.Items.Add("World Back Boring Cycle")
            lstSectionList.Items.Add("World Bore Dwell Cycle")
            lstSectionList.Items.Add("World Ream Dwell Cycle")
            lstSectionList.Items.Add("World High Speed Pecking Cycle")
            lstSectionList.Items.Add("World Reverse Tapping Cycle")
            lstSectionList.Items.Add("World Fine Boring Cycle")
        End If
    End Sub
End Class
