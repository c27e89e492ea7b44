' Builds a plain-text attribute description of the machine setup from the form's controls and
' stores it in the shared Machine string. One handler runs when the license expiration field gains
' focus and another each time its text changes. Both clear Machine first and then append the same
' sequence of blocks, so the result depends only on the controls' current state and never on what
' Machine held before. Four blocks are written on every run, and up to six more are appended in a
' fixed order, one for each checked checkbox. When the expiration checkbox is checked, txtMachCode
' is also overwritten with a copy of the expiration block alone.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Rebuilds Machine when the expiration field receives focus. It reads the current Text and
	''' CheckState of the other controls and ignores eventSender and eventArgs, so it gives the same
	''' output whichever control or event invoked it.
	''' </summary>
	Private Sub txtLicenseExperationDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Resetting to an empty string makes each run start from scratch; without it, every focus
		' event would append another full copy of all the blocks to the previous text.
		Machine = ""
		' Each attribute block opens with this dashed separator beginning with an asterisk and
		' closes with :ATTREND. Every line, including the last, ends with CrLf, so blocks
		' concatenate directly and anything appended later starts on a fresh line.
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		' The input length is written as 60 for the name and the controller, 3 for Z Home, 10 for
		' the traverse rate and 30 for each optional block. The code only writes these limits; it
		' never checks the text box contents against them.
		Machine = Machine & ":ATTRINLEN=60" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & ControlChars.CrLf
		' The control's text is inserted verbatim, with no trimming or escaping. For example, a
		' machine name of Mill1 yields :ATTRDEFAULT=Mill1, an empty box yields :ATTRDEFAULT= with
		' nothing after it, and text containing a line break would split the entry across two
		' lines.
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtMachineName.Text & ControlChars.CrLf
		Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
		' The before and after word-address values are written literally, pipes and parentheses
		' included, and form an opening and closing pair around the value. Every FORMAT block
		' below follows the same pattern with its own before-text.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & ControlChars.CrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
		Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
		Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		' This attribute name joins its words with an underscore, unlike the space-separated names
		' of the other blocks. It is emitted exactly as written, so anything matching on it must
		' use CONTROLLER_TYPE.
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		Machine = Machine & ":ATTRINLEN=60" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & ControlChars.CrLf
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtController.Text & ControlChars.CrLf
		Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & ControlChars.CrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
		Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
		Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		' The Z Home and Traverse Rate blocks are shorter than the rest. They declare a DECIMAL
		' value type and carry no CODETYPE, word-address, places, unit-flag or ATTRUSED lines,
		' going straight from the default to :ATTREND.
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		Machine = Machine & ":ATTRINLEN=3" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Z Home" & ControlChars.CrLf
		' Although the type is DECIMAL, the default is copied from the text box as typed, with no
		' numeric parsing or validation. A value such as 12.5, or even non-numeric text, goes into
		' the output unchanged.
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtMillHome.Text & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		Machine = Machine & ":ATTRINLEN=10" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & ControlChars.CrLf
		' Like Z Home, the traverse rate default is raw text from its box; an empty box gives an
		' empty default rather than zero.
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtTraverse.Text & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		' CheckState is compared to the integer 1, which is CheckState.Checked, and Option Strict
		' Off permits this implicit comparison. An Indeterminate box has the value 2, so it counts
		' as unchecked and its block is left out.
		If Me.chkCAMWorksVersion.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Version" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersion.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & ControlChars.CrLf
			' The four version blocks are the only ones with a :VAR line and :ATTRSPACES=YES; the
			' system license and expiration blocks further down omit both.
			Machine = Machine & ":VAR=CAMWORKS VERSION" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' Optional blocks are appended in source order, not in the order the boxes were ticked.
		' With version date and library version both checked, the version date block always comes
		' before the library version block.
		If Me.chkCAMWorksVersionDate.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=VERSION DATE" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Version Date" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersionDate.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & ControlChars.CrLf
			Machine = Machine & ":VAR=VERSION DATE" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' The library version block uses the same layout as the two CamWorks blocks above, with
		' its default taken from txtLibraryVersion.
		If Me.chkLibraryVersion.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Library Version" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibraryVersion.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & ControlChars.CrLf
			' This VAR value joins its words with an underscore, while the CAMWORKS VERSION and
			' VERSION DATE blocks use a space. The strings are written exactly as they stand.
			Machine = Machine & ":VAR=LIBRARY_VERSION" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' The subversion block mirrors the library version block, differing only in its name,
		' short label, source text box, word address and VAR value.
		If Me.chkLibrarySubVersion.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Library Subversion" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibrarySubVersion.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & ControlChars.CrLf
			Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' This block and the expiration block take no value from any text box: each writes its
		' ATTRDEFAULT line with nothing after the equals sign.
		If Me.chkSysLicense.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=SYS LICENSE" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=System License Number" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' Inclusion depends only on this checkbox. Neither handler reads the Text of the
		' expiration date box itself, so editing that box changes the output only through the
		' current values of the other controls.
		If Me.chkLicenseExperationDate.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=System License Expiration Date" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
			' txtMachCode is cleared and refilled with a second copy of only the expiration block,
			' not the whole Machine text. When the box is unchecked this step is skipped and
			' txtMachCode keeps whatever it held before.
			Me.txtMachCode.Text = ""
			' The control's Text is read back and reassigned once for each of the sixteen lines.
			' Its final content matches, line for line, the expiration block just appended to
			' Machine.
			Me.txtMachCode.Text = Me.txtMachCode.Text & "*-----------------------------------" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRNAME=SYS EXPIRATION DATE" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRSEL=N" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRINLEN=30" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRSHORT=System License Expiration Date" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRDEFAULT=" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":LEFT_PLACES=0" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRUSED=1" & ControlChars.CrLf
			' After this line the control's text ends with a CrLf, the same trailing terminator
			' that every block in Machine has.
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTREND" & ControlChars.CrLf
		End If
	End Sub
	''' <summary>
	''' Produces exactly the same Machine and txtMachCode output as the Enter handler, but runs on
	''' every change to the expiration field's text. Within these handlers, changes to other
	''' controls reach Machine only when this field next changes or is entered.
	''' </summary>
	Private Sub txtLicenseExperationDate_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Resetting first matters even more here than in the Enter handler. TextChanged can fire
		' once per keystroke, so without the reset Machine would grow by a full copy of every
		' block on each key.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		Machine = Machine & ":ATTRINLEN=60" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & ControlChars.CrLf
		' As in the Enter handler, the current text box value is copied unaltered into the default
		' line, and an empty box gives an empty default.
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtMachineName.Text & ControlChars.CrLf
		Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & ControlChars.CrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
		Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
		Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		Machine = Machine & ":ATTRINLEN=60" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & ControlChars.CrLf
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtController.Text & ControlChars.CrLf
		Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
		' The controller block uses the same opening and closing word-address pattern as the
		' machine name block, with CONTROLLER as its before-text.
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & ControlChars.CrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
		Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
		Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		' This block has the same short DECIMAL layout as in the Enter handler; only the default
		' is taken from the form.
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		Machine = Machine & ":ATTRINLEN=3" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Z Home" & ControlChars.CrLf
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtMillHome.Text & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & ControlChars.CrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & ControlChars.CrLf
		Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
		Machine = Machine & ":ATTRINLEN=10" & ControlChars.CrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & ControlChars.CrLf
		Machine = Machine & ":ATTRDEFAULT=" & Me.txtTraverse.Text & ControlChars.CrLf
		Machine = Machine & ":ATTREND" & ControlChars.CrLf
		' The checkbox gating is the same as above: a box must read exactly 1, which is Checked,
		' for its block to appear.
		If Me.chkCAMWorksVersion.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Version" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersion.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & ControlChars.CrLf
			Machine = Machine & ":VAR=CAMWORKS VERSION" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' The version date block is included independently of the version block, so either can
		' appear without the other.
		If Me.chkCAMWorksVersionDate.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=VERSION DATE" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Version Date" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersionDate.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & ControlChars.CrLf
			Machine = Machine & ":VAR=VERSION DATE" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' The library version block is appended after any CamWorks blocks, keeping the same fixed
		' order as the Enter handler.
		If Me.chkLibraryVersion.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Library Version" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibraryVersion.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & ControlChars.CrLf
			Machine = Machine & ":VAR=LIBRARY_VERSION" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' The subversion block does not depend on the library version checkbox; ticking only this
		' box still emits it.
		If Me.chkLibrarySubVersion.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=Library Subversion" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibrarySubVersion.Text & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & ControlChars.CrLf
			Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":ATTRSPACES=YES" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' As in the Enter handler, the license number block always has an empty default, whatever
		' the form holds.
		If Me.chkSysLicense.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=SYS LICENSE" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=System License Number" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
		End If
		' The same gate applies: this checkbox alone decides whether the expiration block is
		' appended and whether txtMachCode is rewritten.
		If Me.chkLicenseExperationDate.CheckState = 1 Then
			Machine = Machine & "*-----------------------------------" & ControlChars.CrLf
			Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & ControlChars.CrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Machine = Machine & ":ATTRSEL=N" & ControlChars.CrLf
			Machine = Machine & ":ATTRINLEN=30" & ControlChars.CrLf
			Machine = Machine & ":ATTRSHORT=System License Expiration Date" & ControlChars.CrLf
			Machine = Machine & ":ATTRDEFAULT=" & ControlChars.CrLf
			Machine = Machine & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & ControlChars.CrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Machine = Machine & ":LEFT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Machine = Machine & ":ATTRUSED=1" & ControlChars.CrLf
			Machine = Machine & ":ATTREND" & ControlChars.CrLf
			' Clearing before appending keeps txtMachCode to exactly one expiration block; without
			' it, repeated text changes would stack copies in the control.
			Me.txtMachCode.Text = ""
			Me.txtMachCode.Text = Me.txtMachCode.Text & "*-----------------------------------" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRNAME=SYS EXPIRATION DATE" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRSEL=N" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRINLEN=30" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRSHORT=System License Expiration Date" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRDEFAULT=" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":CODETYPE=FORMAT" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":LEFT_PLACES=0" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":RIGHT_PLACES=0" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & ControlChars.CrLf
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRUSED=1" & ControlChars.CrLf
			' When this branch is skipped, txtMachCode keeps its earlier contents. Those can
			' include an expiration block from a previous run, even though the rebuilt Machine no
			' longer contains one.
			Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTREND" & ControlChars.CrLf
		End If
	End Sub
End Class
