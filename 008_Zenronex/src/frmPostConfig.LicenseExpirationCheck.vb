' Builds machine attribute definitions as text from the form's text boxes and check boxes, and
' sets one header option line, whenever either of two check boxes changes. Each definition is a
' block of ":KEY=VALUE" lines that opens with a dashed separator line and closes with ":ATTREND".
' The blocks are appended one after another to the shared Machine string. The license expiration
' handler rebuilds Machine from scratch on each toggle. It always writes the machine name,
' controller type and traverse rate blocks, then adds one block for each checked option box in a
' fixed order. Only when the expiration box is Checked does it add the expiration block and also
' copy that block alone into txtMachCode; unchecking the box clears txtMachCode. The B axis
' handler writes a single TRUE or FALSE option line into txtHeaderCode.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause ties this routine to this check box's CheckedChanged event. Machine is
    ''' built from the other option boxes' states as they are at the moment it runs, so a later
    ''' change to one of those boxes shows up only once Machine is rebuilt.
    ''' </summary>
    Private Sub chkLicenseExperationDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLicenseExperationDate.CheckedChanged
        ' Both branches produce the same three fixed blocks and the same optional blocks. They
        ' differ only in how the expiration box is handled. The checked side appends the
        ' expiration block to Machine and mirrors it in txtMachCode. The unchecked side empties
        ' txtMachCode.
        If chkLicenseExperationDate.Checked = True Then
            ' Starting from an empty string makes each run replace the previous result rather than
            ' add to it, so toggling the box several times never duplicates blocks.
            Machine = ""
            ' Each block starts with this dashed separator and ends with ":ATTREND". Every line,
            ' including the last, ends in vbCrLf, so blocks can be appended back to back. The
            ' machine name block alone is 16 lines.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
            ' The text box contents are inserted exactly as typed after the equals sign. For
            ' example, a machine name of MILL1 gives ":ATTRDEFAULT=MILL1". An empty box still
            ' writes the line, as a bare ":ATTRDEFAULT=".
            Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' WORD_ADDRESS_BEF and WORD_ADDRESS_AFT are fixed literal text and are not read from
            ' the form. Each block has its own BEF text, while every block that has an AFT line
            ' uses the same "|)".
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
            Machine = Machine & "*-----------------------------------" & vbCrLf
            ' CONTROLLER_TYPE is written with an underscore, while the other attribute names use
            ' spaces. Every name goes out exactly as written here.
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
            ' The traverse rate block is 9 lines and has no CODETYPE, WORD_ADDRESS, places,
            ' UNITFLAG or ATTRUSED lines. After the three fixed blocks, Machine therefore holds 16
            ' + 16 + 9 = 41 lines before any optional block is added.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            ' This attribute is DECIMAL with an input length of 10. The two blocks above are
            ' CHARACTER with 60, and every optional block below is CHARACTER with 30.
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=10" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
            ' The optional blocks follow in a fixed order: version, version date, library version,
            ' library subversion, system license, then expiration. Each is appended only when its
            ' box's CheckState is exactly Checked, so an Indeterminate box adds nothing. For
            ' example, with only the version box checked and its text set to 2.1, Machine ends
            ' with an 18-line block holding ":ATTRDEFAULT=2.1", for 41 + 18 = 59 lines in all.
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
                ' The four version-style blocks carry a VAR line and ":ATTRSPACES=YES"; the system
                ' license and expiration blocks carry neither. This VAR value contains a space,
                ' whereas the library blocks use an underscore.
                Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If
            ' The version date is plain CHARACTER text of up to 30 characters, taken unchanged
            ' from its text box. No date parsing or format check happens here.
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
                ' In this block VAR uses an underscore in LIBRARY_VERSION, while ATTRNAME uses a
                ' space.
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
            ' The system license and expiration blocks take no text box value, so their
            ' ATTRDEFAULT line is always written empty.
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
            ' A CheckBox reports Checked = True for both the Checked and the Indeterminate states,
            ' so this test narrows the branch. When the box is Indeterminate, the expiration block
            ' is neither appended nor copied, and txtMachCode keeps whatever text it already had.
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
                ' txtMachCode is cleared and refilled with only the 16-line expiration block,
                ' which is identical to the lines just appended to Machine. Any change made to one
                ' copy must be repeated in the other to keep them matching.
                txtMachCode.Text = ""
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
            ' The unchecked branch rebuilds the same three fixed blocks and the same optional
            ' blocks as the checked branch, but it never adds the expiration block.
            Machine = ""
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
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=10" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
            ' These are the same optional blocks in the same order as the checked branch. The two
            ' sides must be edited together so that Machine stays identical apart from the
            ' expiration block.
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
            ' With the expiration box unchecked, Machine ends with this system license block if it
            ' is checked, or otherwise with the last checked optional block, or with the traverse
            ' rate block if none are checked.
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
            ' Emptying txtMachCode removes the expiration block that was shown there while the box
            ' was checked, so after unchecking the text box holds nothing.
            txtMachCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Turns the check box state into a single option line. Indeterminate also counts as checked
    ''' here, because Checked is True in that state.
    ''' </summary>
    Private Sub chkTurnBaxisSimultaneus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTurnBaxisSimultaneus.CheckedChanged
        If chkTurnBaxisSimultaneus.Checked = True Then
            ' Assigning rather than appending replaces everything in txtHeaderCode, so any other
            ' text there is lost on each toggle.
            txtHeaderCode.Text = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=TRUE"
        Else
            ' The unchecked state writes the FALSE form. As with TRUE, the line carries no
            ' trailing vbCrLf, unlike the lines built for Machine.
            txtHeaderCode.Text = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=FALSE"
        End If

    End Sub

    Private Sub _SSTab1_TabPage9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _SSTab1_TabPage9.Click

    End Sub
End Class
