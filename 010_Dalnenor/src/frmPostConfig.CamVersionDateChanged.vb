Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Rebuilds the whole attribute text in Machine each time the version-date box gains focus. The
	''' body matches txtCAMWorksVersionDate_TextChanged block for block, so a change to any
	''' attribute has to be made in both handlers or the two events will leave different text in
	''' Machine.
	''' </summary>
	Private Sub txtCAMWorksVersionDate_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersionDate.Enter
		
		' Starting from an empty string keeps repeated events from appending a second copy of
		' every block.
		Machine = ""
		' Every block opens with this dashed rule and closes with :ATTREND. Any key added to a
		' block goes between those two lines.
		Machine = Machine & "*-----------------------------------" & vbCrLf 
		' ATTRNAME and ATTRSHORT are fixed text in every block: ATTRNAME is in capitals and
		' ATTRSHORT is the mixed-case label. Of all the lines in a block, only ATTRDEFAULT ever
		' takes its value from the form.
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf 
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf 
		Machine = Machine & ":ATTRSEL=N" & vbCrLf 
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf 
		' The ATTRSHORT text goes out exactly as written here. The label for a block can be
		' changed on this line alone, with no effect on the other keys in that block.
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf 
		' The box text goes in as typed, with no trimming and no check against ATTRINLEN. For
		' example, a machine name of MILL1 gives the line :ATTRDEFAULT=MILL1.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf 
		' LEFT_PLACES and RIGHT_PLACES below are 0 in every block that carries them. Only the text
		' after ATTRDEFAULT= differs between two runs of the same block.
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf 
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf 
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf 
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf 
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf 
		' ATTRUSED is 1 in every block, the optional ones included. An unchecked option is left
		' out by skipping its whole block, never by writing ATTRUSED=0.
		Machine = Machine & ":ATTRUSED=1" & vbCrLf 
		' Each block ends with ":ATTREND" and a CRLF, so the next block's dashed rule always
		' starts on a fresh line.
		Machine = Machine & ":ATTREND" & vbCrLf 
		
		' The controller block has the same 16 lines in the same order as the machine-name block.
		' It differs only in ATTRNAME, ATTRSHORT, the box that feeds ATTRDEFAULT and the
		' WORD_ADDRESS_BEF text.
		Machine = Machine & "*-----------------------------------" & vbCrLf 
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf 
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf 
		Machine = Machine & ":ATTRSEL=N" & vbCrLf 
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf 
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf 
		' The controller text is copied unchanged. An empty controller box gives the line
		' ":ATTRDEFAULT=" with nothing after the equals sign, and the block is still written.
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf 
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf 
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf 
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf 
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf 
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf 
		Machine = Machine & ":ATTRUSED=1" & vbCrLf 
		Machine = Machine & ":ATTREND" & vbCrLf 
		
		' The Z home block is 9 lines long, from this rule to its ATTREND, against 16 for the
		' machine and controller blocks.
		Machine = Machine & "*-----------------------------------" & vbCrLf 
		' The two DECIMAL blocks carry no CODETYPE, word-address or place lines, unlike the
		' CHARACTER blocks. Z home declares ATTRINLEN=3 and traverse rate declares 10.
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf 
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf 
		Machine = Machine & ":ATTRSEL=N" & vbCrLf 
		Machine = Machine & ":ATTRINLEN=3" & vbCrLf 
		Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf 
		' The box text is not parsed as a number even though the block is DECIMAL. For example,
		' 12.5 is written as ":ATTRDEFAULT=12.5", all four characters, although ATTRINLEN declares
		' 3, and non-numeric text is written too.
		Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf 
		Machine = Machine & ":ATTREND" & vbCrLf 
		
		Machine = Machine & "*-----------------------------------" & vbCrLf 
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf 
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf 
		Machine = Machine & ":ATTRSEL=N" & vbCrLf 
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf 
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf 
		' The traverse text is written as typed, the same as Z home. A value of 5000 gives
		' ":ATTRDEFAULT=5000", and text longer than the declared 10 characters is not cut.
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf 
		Machine = Machine & ":ATTREND" & vbCrLf 
		
		' The optional blocks are always written in this order: version, version date, library
		' version, library subversion, licence number, expiry date. The order the boxes were
		' ticked in has no effect. Only CheckState.Checked counts, so an indeterminate box is
		' treated as unchecked.
		If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			' The version block is 18 lines long. It adds a :VAR line and an ATTRSPACES line to
			' the 16-line CHARACTER layout of the machine-name block.
			Machine = Machine & "*-----------------------------------" & vbCrLf 
			Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf 
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf 
			Machine = Machine & ":ATTRSEL=N" & vbCrLf 
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf 
			Machine = Machine & ":ATTRSHORT=Version" & vbCrLf 
			Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf 
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf 
			' The word-address text joins the words with bars (CAMWORKS|VERSION), while ATTRNAME
			' uses a space. Each spelling is emitted as written, so neither can be normalised
			' without changing the output.
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf 
			' Only the version, version-date and two library blocks carry a :VAR line and
			' ATTRSPACES=YES. The licence blocks end without either.
			Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf 
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf 
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf 
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf 
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf 
			Machine = Machine & ":ATTRUSED=1" & vbCrLf 
			Machine = Machine & ":ATTREND" & vbCrLf 
		End If 
		' The version-date block uses the same 18-line layout as the version block. Its
		' ATTRDEFAULT comes from the very box whose Enter event runs this handler.
		If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf 
			Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf 
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf 
			Machine = Machine & ":ATTRSEL=N" & vbCrLf 
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf 
			Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf 
			' The date is copied as typed, with no format check and no check against ATTRINLEN=30.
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
			' txtMachCode is cleared and refilled only while the version-date box is checked, and
			' then holds just this one block. With the box unchecked it keeps whatever text it had
			' before. Each assignment to Text raises txtMachCode.TextChanged, so this fires once
			' per line.
			txtMachCode.Text = ""
			' The 18 lines added to txtMachCode match the ones just appended to Machine, line for
			' line. A change to this block has to be made in four places: both copies here and
			' both copies in the TextChanged handler.
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=VERSION DATE" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Version Date" & vbCrLf 
			' This line reads the version-date box again, so txtMachCode and Machine hold the same
			' default when the handler ends.
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":VAR=VERSION DATE" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf 
		End If 
		' The library-version block is appended after the version-date block and before the
		' subversion block, whatever order the boxes were checked in.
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
			' The :VAR value here uses an underscore (LIBRARY_VERSION), while ATTRNAME uses a
			' space. The version and version-date blocks use a space in both places.
			Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf 
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf 
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf 
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf 
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf 
			Machine = Machine & ":ATTRUSED=1" & vbCrLf 
			Machine = Machine & ":ATTREND" & vbCrLf 
		End If 
		' The subversion block matches the library-version block in every line except the name,
		' the label, the source box and the word-address and VAR text.
		If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf 
			Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf 
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf 
			Machine = Machine & ":ATTRSEL=N" & vbCrLf 
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf 
			Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf 
			' An empty subversion box still produces the full 18-line block, with ":ATTRDEFAULT="
			' left blank.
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
		' The licence block has the 16-line layout of the machine-name block: CHARACTER, with
		' word-address and place lines.
		If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf 
			Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf 
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf 
			Machine = Machine & ":ATTRSEL=N" & vbCrLf 
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf 
			Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf 
			' The licence number and expiry date blocks write an empty default. No box on this
			' form feeds them, so the check box alone decides whether they appear.
			Machine = Machine & ":ATTRDEFAULT=" & vbCrLf 
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf 
			' The word-address text for the licence joins SYSTEM, LICENSE and NUMBER with bars,
			' while ATTRNAME is "SYS LICENSE". The three spellings are independent strings.
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf 
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf 
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf 
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf 
			Machine = Machine & ":ATTRUSED=1" & vbCrLf 
			Machine = Machine & ":ATTREND" & vbCrLf 
		End If 
		' The expiry-date block is always the last block in Machine when its box is checked. With
		' it unchecked, the last block is whichever earlier optional block is present, or the
		' traverse-rate block if none is.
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
			' This word-address text is the longest here, with four bar-joined words. It is
			' written as one fixed string, so it does not depend on ATTRNAME.
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf 
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf 
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf 
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf 
			Machine = Machine & ":ATTRUSED=1" & vbCrLf 
			' Machine ends with ":ATTREND" and a CRLF. No closing dashed rule follows the last
			' block.
			Machine = Machine & ":ATTREND" & vbCrLf 
		End If 
	End Sub
	
	
	''' <summary>
	''' Runs on every change to the version-date box, and rebuilds Machine from the current values
	''' of every field, not just the date. Of the handlers here, only this one and the Enter handler
	''' rebuild Machine. Edits to the other boxes or check boxes reach Machine only after the
	''' version-date box is entered or edited again.
	''' </summary>
	Private Sub txtCAMWorksVersionDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersionDate.TextChanged
		
		' This handler and the Enter handler both reset Machine before building it. Whichever of
		' the two ran last decides the whole text, and blocks from the two runs never mix.
		Machine = ""
		' Every keystroke in the version-date box rebuilds all 50 lines of the four fixed blocks.
		' The Z home and traverse blocks are 9 lines each and the other two are 16 each.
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
		
		Machine = Machine & "*-----------------------------------" & vbCrLf 
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf 
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf 
		Machine = Machine & ":ATTRSEL=N" & vbCrLf 
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf 
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf 
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf 
		Machine = Machine & ":ATTREND" & vbCrLf 
		
		' With all six options checked, Machine gets 4 × 18 + 2 × 16 = 104 more lines, for 154 in
		' all. With none checked, it stays at 50 lines.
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
		' The date box's text is read after the change. Typing v2 into an empty box fires twice,
		' giving ":ATTRDEFAULT=v" and then ":ATTRDEFAULT=v2".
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
			' While the version-date box is checked, each keystroke replaces txtMachCode
			' completely, so any text it held before, from any source, is lost.
			txtMachCode.Text = ""
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=VERSION DATE" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Version Date" & vbCrLf 
			' txtMachCode is left holding the same 18 lines as the version-date block in Machine,
			' with the date as it stands after this keystroke.
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":VAR=VERSION DATE" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf 
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf 
		End If 
		' The remaining optional blocks follow the same order as in the Enter handler. Swapping
		' any two blocks in only one handler would make the output depend on which event fired
		' last.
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
		' The licence default is written blank here, just as in the Enter handler. A value added
		' to one handler only would disappear whenever the other one runs.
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
		' The expiry block is written last, as in the Enter handler, and with a blank default.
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
			' After this the handler returns with Machine complete. Nothing in these handlers
			' writes Machine to any control.
			Machine = Machine & ":ATTREND" & vbCrLf 
		End If 
	End Sub
	
	
	''' <summary>
	''' KeyPress runs for each character typed in the machine-name box, before the box applies it.
	''' It does not touch Machine, so a new name reaches Machine only through the two version-date
	''' handlers.
	''' </summary>
	Private Sub txtMachineName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMachineName.KeyPress
		' The key code is read here, may be changed inside the Select, and is then written back. A
		' code of 0 marks the key as handled. No case sets it to 0, so every key, Return included,
		' still reaches the box.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The Short key code is compared with a Keys value. Option Strict Off allows this. Keys
		' other than Return match no case and pass through unchanged.
		Select Case KeyAscii
			
			' Keys.Return has the value 13, the carriage-return character code, so pressing Enter
			' moves focus to the controller box.
			Case System.Windows.Forms.Keys.Return
				' Focus moves on at once, but the handler still goes on to write the key code back
				' and test it below.
				txtController.Focus()
		End Select
		' Chr of the unchanged code gives back the character that was typed, so KeyChar keeps the
		' value it came in with.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			' Setting Handled would stop the box from inserting the character. This is reached
			' only when KeyAscii is 0.
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Clears the header text first so it always holds exactly one MAXIMUM_LINE line. The value is
	''' not parsed. Typing 80 fires twice, showing :MAXIMUM_LINE=8 and then :MAXIMUM_LINE=80. An
	''' empty box yields :MAXIMUM_LINE= with nothing after the equals sign.
	''' </summary>
	Private Sub txtMaxLine_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxLine.TextChanged
		' Clearing first discards any other text that was in the header box, so it ends up holding
		' only the line built below.
		txtHeaderCode.Text = ""
		' The line ends in CRLF. A value of 80 gives ":MAXIMUM_LINE=80" plus CR and LF: 14
		' characters of prefix, 2 of value and 2 of line end, 18 in all.
		txtHeaderCode.Text = txtHeaderCode.Text & ":MAXIMUM_LINE=" & txtMaxLine.Text & vbCrLf 
	End Sub
End Class
