Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

	
	''' <summary>
	''' Rebuilds the whole machine-definition text each time the license box changes. Both branches
	''' write the same fixed blocks, then the same optional blocks in the same order. They differ
	''' only in the license-number block and in what txtMachCode shows afterwards, so an edit to a
	''' shared block has to be made in both branches.
	''' </summary>
	Private Sub chkSysLicense_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSysLicense.CheckedChanged
        ' Checked reads True for both the Checked and Indeterminate states, so this property picks
        ' the branch, while every block test below compares CheckState with Checked.
        ' CheckedChanged also fires when Checked is set from code, so a change made in code
        ' rebuilds Machine just as a click does. Worked count: with the license box ticked and no
        ' optional box, this branch writes 16 + 16 + 9 + 9 = 50 fixed lines plus the 16-line
        ' license block, 66 lines in all. With every optional box ticked it reaches 50 + 4 × 18 +
        ' 16 + 16 = 154.
        If chkSysLicense.Checked = True Then

            ' Machine is reset before anything is appended, so toggling the box repeatedly
            ' replaces the text instead of stacking copies of it.
            Machine = ""
            ' Each attribute is written as a dashed separator line, then one ":KEY=VALUE" line per
            ' setting, closed by ":ATTREND". Every line ends in vbCrLf. A character block like
            ' this one comes to 16 lines, from the separator through ATTREND.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            ' ATTRNAME always follows the separator, and within blocks of one kind the keys always
            ' come in the same order. To add a block, copy a neighbour of the same kind and change
            ' only its name, short label, length, default and word address, then make the same
            ' change in the other branch.
            Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
            ' ATTRTYPE=DESCRIPTOR and ATTRSEL=N are written unchanged in every block of both
            ' branches, so neither value depends on any control on the form.
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            ' ATTRVTYPE is the only line that marks a block as CHARACTER or DECIMAL. The CHARACTER
            ' blocks are also the ones that go on to carry the format, word-address, places, unit
            ' and used lines.
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            ' ATTRINLEN is a literal: 60 for machine name and controller, 30 for each optional and
            ' license block, and 3 and 10 for the two DECIMAL blocks. Nothing compares the typed
            ' text with it, so a 70-character machine name still goes into ATTRDEFAULT whole.
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            ' ATTRSHORT holds a mixed-case label, unlike the upper-case ATTRNAME above it. Both
            ' are fixed text and are never read from the form.
            Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
            ' The text box content is inserted exactly as typed. An empty box gives a bare
            ' ":ATTRDEFAULT=" line. A line break typed into the box would start a new line in the
            ' middle of the block. Example: a machine name of VF2 gives ":ATTRDEFAULT=VF2".
            Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
            ' CODETYPE=FORMAT always comes directly before the BEF line in each block that has
            ' word addresses.
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' The BEF and AFT strings are written as fixed literals around each value. Only the
            ' ATTRDEFAULT line takes text from the form.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            ' The AFT literal is the same in every block that has one, so from one block to the
            ' next only the BEF text changes.
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            ' LEFT_PLACES and RIGHT_PLACES are 0 in every CHARACTER block. The DECIMAL blocks
            ' leave both keys out instead of writing a value.
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            ' ATTRUSED=1 is a constant here. A block is removed from the output by not writing it
            ' at all, never by writing a different ATTRUSED value.
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            ' The next separator follows ATTREND with no blank line between them, so the blocks
            ' sit back to back in Machine.
            Machine = Machine & ":ATTREND" & vbCrLf

            Machine = Machine & "*-----------------------------------" & vbCrLf
            ' CONTROLLER_TYPE is the one ATTRNAME written with an underscore, while the others use
            ' spaces. Keep the literal exactly as it stands when editing.
            Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
            ' txtController is read at the moment of the toggle. Typing in it afterwards leaves
            ' Machine as it was until this handler runs again.
            Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' Apart from ATTRNAME, ATTRSHORT and ATTRDEFAULT, this BEF literal is the only line
            ' that tells the controller block apart from the machine-name block.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf

            Machine = Machine & "*-----------------------------------" & vbCrLf
            ' The two DECIMAL blocks, Z Home and Traverse Rate, have no CODETYPE, WORD_ADDRESS or
            ' UNITFLAG lines, so each is only 9 lines from separator to ATTREND.
            Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            ' ATTRINLEN is a fixed number written into the text: 3 here and 10 for the traverse
            ' rate. The default beside it is passed through at whatever length and content was
            ' typed.
            Machine = Machine & ":ATTRINLEN=3" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
            ' The Z Home value is copied as text. An entry of 2.5 gives ":ATTRDEFAULT=2.5", and an
            ' empty box leaves the value blank even though ATTRVTYPE is DECIMAL.
            Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
            ' ATTREND comes straight after ATTRDEFAULT because the DECIMAL blocks stop at the
            ' default.
            Machine = Machine & ":ATTREND" & vbCrLf

            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=10" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
            ' A traverse rate typed as 200 gives ":ATTRDEFAULT=200". The ATTRINLEN of 10 above
            ' does not limit what is copied.
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf

            ' Each optional block depends only on its own checkbox, read at the moment of the
            ' toggle. Changing one of these boxes afterwards does not rebuild Machine here.
            ' Appended in this order: version, version date, library version, library subversion,
            ' license number, expiration date.
            If chkCAMWorksVersion.CheckState = CheckState.Checked Then

                ' This 18-line block is written only when chkCAMWorksVersion.CheckState is
                ' Checked. In any other state nothing is added and the next test follows directly.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
                ' txtCAMWorksVersion is read only when its own box is Checked. Otherwise its text
                ' is ignored, even when the box holds a value.
                Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
                ' Only the version, version-date and library blocks carry a VAR line and
                ' ATTRSPACES=YES. Each of those blocks is 18 lines long.
                Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
                ' In the 18-line blocks the VAR line sits between BEF and AFT, so the two
                ' word-address lines are not next to each other as they are in the 16-line blocks.
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                ' ATTRSPACES=YES sits after the two places lines and before UNITFLAG. Keep that
                ' position when adding another block of this kind.
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf

            End If

            ' The version-date block is tested on its own, so either version block can appear
            ' without the other. When both are ticked, the version block comes first.
            If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then

                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf
                ' Whatever is typed in txtCAMWorksVersionDate is written as it stands. Nothing
                ' here parses or reformats it as a date.
                Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
                ' The VAR values of the two version blocks use a space between words, while those
                ' of the two library blocks use an underscore. Each literal must be copied exactly
                ' as it stands.
                Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf

            End If

            ' The library blocks are independent of each other and of the version blocks. Ticking
            ' only chkLibrarySubVersion, for example, gives the 50 fixed lines, then the 18-line
            ' subversion block, then the license-number block and any expiration block.
            If chkLibraryVersion.CheckState = CheckState.Checked Then

                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
                ' As with the version boxes, the library text is inserted exactly as typed, and
                ' only while its checkbox is Checked.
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

            ' Within this branch chkSysLicense is already checked, so this block is added every
            ' time this branch runs.
            If chkSysLicense.CheckState = CheckState.Checked Then

                ' The license block uses the 16-line CHARACTER layout without VAR or ATTRSPACES.
                ' It matches the fixed blocks rather than the optional blocks just before it.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                ' ATTRINLEN here is 30, as in the optional blocks, not the 60 used by the machine
                ' and controller blocks.
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
                ' No text box feeds the license number, so its default is always written empty.
                Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                ' The same BEF literal is written again into txtMachCode below, and the two must
                ' stay equal character for character.
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                ' After this ATTREND, Machine ends with the license block unless the
                ' expiration-date box is also Checked.
                Machine = Machine & ":ATTREND" & vbCrLf

                ' txtMachCode is cleared and then filled with a line-for-line copy of the
                ' license-number block just appended to Machine. The two copies are written
                ' separately, so a change to one must be made to the other by hand or the preview
                ' will no longer match the generated text.
                txtMachCode.Text = ""
                ' Because the preview was emptied first, the box ends up holding only these 16
                ' lines, ending with a line break after ATTREND. None of the machine, controller
                ' or optional blocks appear in it.
                txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
                ' Each of these assignments replaces the control's whole text, and WinForms raises
                ' TextChanged whenever the value changes, so any handler of that event runs once
                ' per line written here.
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
                ' This is the last write to txtMachCode in this branch. The expiration block that
                ' follows adds only to Machine.
                txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf

            End If

            ' The expiration-date block depends only on its own checkbox, not on chkSysLicense. It
            ' is written in both branches, always after the license-number position, and always
            ' with an empty default.
            If chkLicenseExperationDate.CheckState = CheckState.Checked Then

                ' With both license boxes ticked and no optional box, the total is 50 + 16 + 16 =
                ' 82 lines.
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
                Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                ' This BEF is the only word address with four pipe-separated words after the
                ' opening parenthesis. The license-number BEF has three.
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf

            End If

        Else

            ' This branch writes the same blocks as the checked branch, in the same order, except
            ' the license-number block. Any change to a shared block above must be repeated here.
            Machine = ""
            ' This branch starts from an empty Machine just as the checked branch does, so
            ' unticking drops the license-number block that the previous toggle added.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
            ' The same text boxes are read here as above, so unticking the license box also picks
            ' up any edits made to them since the last toggle.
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

            ' The fixed blocks total 16 + 16 + 9 + 9 = 50 lines, which is all Machine holds in
            ' this branch when no other box is ticked.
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

            ' These tests compare CheckState with Checked, as in the checked branch, so an
            ' Indeterminate box is left out here too.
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

            ' Library version is the third optional block. When it is ticked alone, it sits
            ' directly after the traverse-rate block.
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

            ' Subversion is the last optional block. This branch has no license-number block, so
            ' an expiration block comes straight after whichever block was written last.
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

            ' Clearing txtMachCode here means the preview goes blank when the license box is
            ' unchecked. It is cleared before the expiration-date block, so that block never
            ' appears in the preview in either branch.
            txtMachCode.Text = ""

            ' With only the expiration box ticked, Machine ends at 50 + 16 = 66 lines. That is the
            ' same count the checked branch gives with only the license number, though the last
            ' block differs.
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
                ' The expiration BEF literal is identical in both branches. Only in this branch is
                ' it not preceded by the license-number block.
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                ' Machine is not copied to any control in this handler. In both branches
                ' txtMachCode only ever receives the license-number block or an empty string.
                Machine = Machine & ":ATTREND" & vbCrLf

            End If

        End If

	End Sub
	
End Class
