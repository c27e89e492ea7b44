' Rebuilds the form's Machine text from the current field values whenever the library version box
' is clicked or entered. The text is a series of attribute records, each framed by a dashed
' separator line and closed by ":ATTREND". Both handlers start Machine from an empty string and
' append the same records in the same order: four fixed records for machine name, controller, Z
' home and traverse rate, then one optional record for each ticked checkbox. The library version
' record is also written, alone, into txtMachCode, replacing what that box held. Because neither
' handler reads Machine before clearing it, running either one any number of times gives the same
' text for the same inputs.
Option Strict Off
Option Explicit On

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs when the library version box is clicked. Clicking a box that does not have focus raises
	''' Enter first, so one click into it usually runs both handlers back to back. The second run
	''' produces identical text, since each run starts from an empty Machine.
	''' </summary>
	Private Sub txtLibraryVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLibraryVersion.Click
		' Clearing first is what makes the handler repeatable; without it, each click would append
		' another full copy of every record to the previous text.
		Machine = ""
		' Every record has the same frame: a dashed separator line, ":ATTRNAME=" with the record's
		' name, then key=value lines, then ":ATTREND". Every line, including the last, ends in
		' vbCrLf, so the finished text always ends with a line break.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The text box value is copied as typed, with no trimming or conversion. For example, a
		' machine name of VF2 gives the line ":ATTRDEFAULT=VF2", and an empty box gives
		' ":ATTRDEFAULT=" with nothing after the equals sign.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		' The WORD_ADDRESS_BEF and WORD_ADDRESS_AFT values are literal strings with pipe
		' separators, and nothing here builds or checks them. Keep them character for character
		' when editing, because the output carries them exactly as written.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		Machine = Machine & "*-----------------------------------" & vbCrLf
		' This attribute name joins its words with an underscore, while the machine name record
		' uses a space. Names are emitted verbatim, so changing their spelling changes the output.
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
		' The Z home and traverse rate records are shorter than the rest. After ATTRDEFAULT they
		' go straight to ATTREND, with no CODETYPE, word address, places, unit flag or ATTRUSED
		' lines, and their value type is DECIMAL rather than CHARACTER. The text box contents are
		' still inserted unconverted, so whatever text is typed there is written as it stands.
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
		' Optional records follow in a fixed order, whatever order the boxes were ticked in:
		' CAMWorks version, version date, library version, library subversion, system license,
		' expiration date. Only CheckState.Checked counts; a box in the Indeterminate state is
		' treated like an unchecked one, and its record is left out.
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
			' Four optional records carry a VAR line and ATTRSPACES=YES: CAMWorks version, version
			' date, library version and library subversion. The fixed records and the two license
			' records have neither line. The VAR value here keeps a space between its words, while
			' the library records use underscores; each is written verbatim.
			Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		' Example: with only this box and the library version box ticked, Machine ends up with six
		' records: the four fixed ones, then VERSION DATE, then LIBRARY VERSION.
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
		' This is the one branch with a second output: besides appending to Machine, it rewrites
		' txtMachCode.
		If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
			' The library version default is read from the box as it stands when the click
			' arrives, so text typed since the box gained focus is included here.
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
			' txtMachCode is emptied and refilled with only the library version record. These are
			' the same eighteen lines appended to Machine just above, so the two copies match only
			' while both sequences are edited together. When the box is unchecked, this block is
			' skipped and txtMachCode keeps whatever text it already had.
			txtMachCode.Text = ""
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Version" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":VAR=LIBRARY_VERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		End If
		' The subversion record has the same eighteen-line shape as the library version record but
		' goes only into Machine; txtMachCode is not touched here.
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

		' The two license records take no value from the form: ATTRDEFAULT is written with nothing
		' after the equals sign, whatever the other fields hold.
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

		' This is the last optional record. When it is included, the text ends with its ATTREND
		' line; otherwise it ends with whichever earlier record was appended last, or with the
		' traverse rate record if no box is ticked.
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
	''' Runs when the library version box receives focus, by tab or by mouse, and builds exactly the
	''' same Machine and txtMachCode text as the Click handler. The two bodies must be kept in step,
	''' because whichever event fires last decides what Machine holds.
	''' </summary>
	Private Sub txtLibraryVersion_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLibraryVersion.Enter
		' As in the Click handler, starting from an empty string means that focusing the box
		' repeatedly never builds up duplicate records.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' Values are taken from the fields as they stand when focus arrives. A change made in
		' another field before tabbing here is included; one made afterwards is not picked up
		' until this box is entered or clicked again.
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
		' This record uses the same reduced DECIMAL layout as in the Click handler. Adding lines
		' here without adding them there would make the output depend on whether the box was
		' clicked or tabbed into.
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
		' Each optional block is independent of the others, so any combination of the six boxes is
		' valid. With none ticked, Machine holds just the four fixed records.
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

		' This is the only place in this handler that changes txtMachCode.
		If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
			' On Enter, the box still holds its earlier value, so the default written here is what
			' was in the box before the user starts typing in it. A later click re-reads the
			' updated text.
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
			' Because this block replaces rather than appends, txtMachCode holds exactly one
			' library version record after it runs, however many times focus returns to the box.
			txtMachCode.Text = ""
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Version" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":VAR=LIBRARY_VERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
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

		' Example: with all six boxes ticked, Machine holds ten records. The last two are SYS
		' LICENSE and SYS EXPIRATION DATE, both with empty defaults.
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
	
End Class
