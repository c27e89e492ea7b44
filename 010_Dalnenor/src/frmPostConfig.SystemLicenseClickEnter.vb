' Builds a plain-text attribute listing from the form's machine, controller, Z-home and traverse
' fields and from six checkboxes, and stores it in the form-level Machine string. Both handlers
' run the same sequence of steps and produce the same text for the same form state. Each starts
' Machine from empty, appends four blocks that are always present, then appends up to six optional
' blocks in a fixed order, one for each checked box. When the system-license box is checked, that
' block is also written on its own into txtMachCode, replacing whatever that box held.
Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Rebuilds Machine from the current control values on each click. Every block opens with a
	''' dashed separator line and closes with ":ATTREND", and every line ends in vbCrLf, so the
	''' finished string always ends with a line break. With all six boxes unchecked, the result is
	''' 50 lines: 16 each for machine name and controller, then 9 each for Z home and traverse rate.
	''' With all six checked, the result is 154 lines.
	''' </summary>
	Private Sub txtSysLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' Clearing first keeps repeated clicks from piling up copies of the blocks. The whole
		' string reflects only the form state at the moment of this click.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The textbox text is appended exactly as typed, with no trimming or checks. An empty box
		' gives the bare line ":ATTRDEFAULT=". A value of "VF2" gives ":ATTRDEFAULT=VF2".
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		' The pipe-separated before and after strings are written verbatim. Keep their exact
		' characters, because whatever reads this listing gets them as given here.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		Machine = Machine & "*-----------------------------------" & vbCrLf
		' The controller block has the same shape and the same 16 lines as the machine-name block.
		' Only the name, the short label, the default source and the BEF string differ.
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
		' The Z-home and traverse blocks are DECIMAL and much shorter. They carry only the name,
		' type, value type, selection flag, input length, short label and default, with no
		' CODETYPE, address or places lines. The Z-home input length is 3 and the traverse input
		' length is 10.
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=3" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
		' txtMillHome text goes in unparsed. A non-numeric entry still lands in this DECIMAL block
		' as written.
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
		' Only CheckState.Checked adds the block. An Indeterminate box is treated the same as an
		' unchecked one.
		If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
			' Unlike the system-license blocks further down, each version block takes its default
			' from its own textbox.
			Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			' The four version-style blocks add a :VAR line and ":ATTRSPACES=YES", which the four
			' fixed blocks lack. That makes each of them 18 lines instead of 16.
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
			' The VAR value is written exactly as shown. Here it contains a space, while the
			' library blocks use an underscore.
			Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		' Optional blocks are appended in this order: CAMWORKS VERSION, VERSION DATE, LIBRARY
		' VERSION, LIBRARY SUBVERSION, SYS LICENSE, SYS EXPIRATION DATE. Checking a later box
		' never moves it ahead of an earlier one.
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
		' The library-version block mirrors the two blocks above it. Its default comes from
		' txtLibraryVersion and its VAR is LIBRARY_VERSION.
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
		' The subversion block follows the library-version block whenever both boxes are checked.
		' It takes its default from txtLibrarySubVersion.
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
		' The system-license block is the only one that also writes to a second place. It is
		' appended to Machine and also copied into txtMachCode.
		If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
			' No textbox feeds this default, so the line is always the bare ":ATTRDEFAULT="
			' whatever the form holds.
			Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
			' txtMachCode is emptied only inside this branch. When the box is unchecked,
			' txtMachCode keeps whatever text it already had.
			txtMachCode.Text = ""
			' Each line reads the box's current Text back and sets it again. When this branch
			' finishes, txtMachCode holds just the 16-line license block, the same lines just
			' appended to Machine.
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=SYS LICENSE" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=System License Number" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		End If
		' The expiration block is always the last block when its box is checked. Like the license
		' block, it has an empty default and no textbox source, but it is added only to Machine
		' and never to txtMachCode.
		If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
			' With both license boxes checked, Machine gains 32 more lines: 16 for the license
			' block and 16 for the expiration block.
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
	''' Builds the same text as the click handler, so a change to one block layout has to be made in
	''' both methods to keep them matching. If both handlers fire for one action, the second run
	''' rebuilds the string from empty and leaves the same result.
	''' </summary>
	Private Sub txtSysLicense_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' Resetting here again means entering the control never adds to text left over from an
		' earlier click or entry.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' As in the click handler, the machine-name default is the raw textbox text at the moment
		' of entry. Any later edits to that box are not picked up until the string is rebuilt.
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
		' Z home and traverse rate stay DECIMAL blocks of 9 lines each. The machine-name and
		' controller blocks above them are 16 lines each, giving the fixed 50-line head.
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
		' Each of these checks reads the box state when the control is entered, not when the box
		' was toggled. Unchecking a box and then entering drops that block from the rebuilt
		' string.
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
		' The version-date block takes its default from txtCAMWorksVersionDate and uses VAR
		' "VERSION DATE". It comes right after the CAMWORKS VERSION block when both are checked.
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
		' The library-version block uses VAR LIBRARY_VERSION and ":ATTRSPACES=YES", as in the
		' click handler.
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
		' The subversion block takes its default from txtLibrarySubVersion and follows the
		' library-version block when both are checked.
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
		' As in the click handler, a checked license box writes its block to Machine and also
		' replaces the contents of txtMachCode.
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
			' Clearing happens only when the license box is checked. Otherwise txtMachCode keeps
			' its earlier text, including a block written by an earlier click or entry.
			txtMachCode.Text = ""
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=SYS LICENSE" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=System License Number" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		End If
		' The expiration block is appended last and only to Machine. Its default line is always
		' empty.
		If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
			' The default line is written with nothing after the equals sign, regardless of any
			' control on the form.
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
End Class
