' Builds a machine definition as text made of attribute blocks, one ":KEY=VALUE" pair per line,
' from the values in this form's text boxes and check boxes, and stores it in the shared Machine
' variable. Two handlers on txtLibrarySubVersion, one for Enter and one for TextChanged, run the
' same steps. Each clears Machine, appends four fixed blocks, then appends each optional block
' whose check box is Checked, in a fixed order. When the library subversion box is checked, they
' also overwrite txtMachCode with that single block. Each run discards the previous result and
' rebuilds it from the current state of the controls.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs when the subversion box gets focus, so Machine matches the current controls even if the
	''' user leaves without typing. Each block opens with the dashed separator line and closes with
	''' :ATTREND, and every line ends in vbCrLf, so the result always ends with a CRLF after the
	''' last :ATTREND.
	''' </summary>
	Private Sub txtLibrarySubVersion_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrarySubVersion.Enter
		' Clearing first keeps the build repeatable: entering the box twice yields the same text,
		' not a doubled list of blocks.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The box text is inserted raw, with no trimming, length check or escaping. A machine name
		' of VF2 gives :ATTRDEFAULT=VF2, and an empty box gives :ATTRDEFAULT= with nothing after
		' the equals sign. Text that itself holds a line break would split the value across two
		' lines.
		Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		
		' The controller block mirrors the machine-name block in layout and differs only in its
		' name, label, default source and word-address token, so both come to 16 lines.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
		' ATTRINLEN=60 is written as a literal, and the controller text is not cut to that length;
		' a longer entry is copied whole.
		Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
		Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
		Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
		Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
		Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
		Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
		Machine = Machine & ":ATTRUSED=1" & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		' The two DECIMAL blocks have no CODETYPE, word-address, places or UNITFLAG lines, so each
		' is 9 lines against 16 for the character blocks above. With every box unchecked, Machine
		' holds 16 + 16 + 9 + 9 = 50 CRLF-terminated lines.
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=3" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
		' No numeric parsing happens here even though the block is typed DECIMAL: whatever
		' txtMillHome holds, digits or not, becomes the default string. Likewise the ATTRINLEN
		' values of 3 here and 10 below do not limit what is written.
		Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		
		
		
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=10" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
		' TRAVERSE RATE is the last block written unconditionally; with no box checked, Machine
		' ends with its :ATTREND line.
		Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
		Machine = Machine & ":ATTREND" & vbCrLf
		
		' Only CheckState.Checked adds a block; Unchecked and Indeterminate both skip it. Optional
		' blocks are appended in source order, not in the order the boxes were ticked. Ticking
		' LIBRARY VERSION before CAMWORKS VERSION still puts CAMWORKS VERSION first.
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
			' Unlike the four fixed blocks, each version block adds a VAR line between the two
			' word-address lines. The VAR value is written verbatim, so its exact spelling here is
			' what ends up in Machine.
			Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			' Only the four version blocks carry ATTRSPACES=YES and a VAR line, which makes them
			' 18 lines each. With all six optional boxes checked, Machine grows from 50 to 50 + 4
			' × 18 + 2 × 16 = 154 lines.
			Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf
		End If
		' Same 18-line layout as the block above; the default comes from txtCAMWorksVersionDate,
		' and the text is not checked to be a date.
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
		' Example: with only this box and chkSysLicense checked, Machine ends at 50 + 18 + 16 = 84
		' lines, with LIBRARY VERSION ahead of SYS LICENSE.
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
		' This branch does double duty: it appends the subversion block to Machine and also
		' rewrites txtMachCode, which no other branch touches.
		If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=30" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf
			' This default comes from the box whose events run this handler, so it holds that
			' box's text at the moment the event fires.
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
			' Emptying txtMachCode first means it ends up holding only this one 18-line block: not
			' the whole Machine text, and nothing left from earlier runs. If the box is unchecked,
			' the branch is skipped and txtMachCode keeps whatever it held before.
			txtMachCode.Text = ""
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Subversion" & vbCrLf
			' Each assignment replaces the control's whole Text with a longer string. The 18 lines
			' are emitted in the same order and spelling as the block just written to Machine, so
			' the two copies match line for line.
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		End If
		
		' The two license blocks take no value from any text box, and their ATTRDEFAULT line is
		' always left empty. They have no VAR or ATTRSPACES line, so each adds 16 lines.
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
		' This is the last block appended; when it is checked, Machine always ends with the SYS
		' EXPIRATION DATE block's :ATTREND line.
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
	''' Repeats the Enter handler line for line, so typing in the box and entering it give identical
	''' text. Because TextChanged fires on every edit, typing 2.1 rebuilds Machine three times, with
	''' defaults 2, 2. and finally 2.1; only the last result stays. A change to any block needs the
	''' same change in both handlers, or the two events will build different text.
	''' </summary>
	Private Sub txtLibrarySubVersion_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLibrarySubVersion.TextChanged
		' Starting from an empty string again keeps each keystroke from appending another copy of
		' all the blocks.
		Machine = ""
		Machine = Machine & "*-----------------------------------" & vbCrLf
		Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
		Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
		Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
		Machine = Machine & ":ATTRSEL=N" & vbCrLf
		Machine = Machine & ":ATTRINLEN=60" & vbCrLf
		Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
		' The other boxes are read as they stand at the moment this event fires; nothing in this
		' handler reacts to edits made in them.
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
		
		' The two fixed DECIMAL blocks always come third and fourth, after the two character
		' blocks, whatever the check boxes say.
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
		
		' From here on, the optional blocks follow the same order and conditions as in the Enter
		' handler: CAMWorks version, version date, library version, library subversion, then the
		' two license blocks.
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
		' As in the Enter handler, txtMachCode is overwritten only on this branch. While the box
		' is checked, each keystroke refreshes txtMachCode, so its ATTRDEFAULT line tracks the
		' typed text.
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
			' txtMachCode is reset, not appended to, so repeated keystrokes never stack copies.
			' After typing 2.1, it holds one block whose default line reads :ATTRDEFAULT=2.1.
			txtMachCode.Text = ""
			txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Subversion" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":VAR=LIBRARY_SUBVERSION" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
			txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
		End If
		
		
		' The license blocks come last and carry an empty default, so their content does not
		' depend on any text box.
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
		' With this box checked and the other five optional boxes unchecked, Machine holds 50 + 16
		' = 66 lines.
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
