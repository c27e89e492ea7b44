Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    'This is modified for usage with CAMWorks
    Private Sub txtCAMWorksVersion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersion.TextChanged
        ' This rebuilds the whole machine attribute text on every change to the version box.
        ' Clearing it first is required because every later line appends. Without the reset, each
        ' keystroke would stack another full copy onto the previous text.
        Machine = ""
        ' Every attribute block opens with this dashed separator line and closes with :ATTREND.
        ' Keep both when adding a block so the blocks stay delimited.
        Machine = Machine + "*-----------------------------------" + vbCrLf
        ' Keep every operand a String. With Option Strict Off, + given a numeric operand would try
        ' addition instead of joining text.
        Machine = Machine + ":ATTRNAME=MACHINE NAME" + vbCrLf
        ' Every block repeats ATTRTYPE=DESCRIPTOR and ATTRSEL=N word for word. ATTRVTYPE is
        ' CHARACTER in every block except traverse, which uses DECIMAL. When adding a block, copy
        ' these header lines unchanged so each block keeps the same header order.
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        ' ATTRINLEN differs per block: 60 for machine name and controller, 10 for traverse rate,
        ' and 30 for each optional block.
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        ' ATTRSHORT holds the mixed-case label and ATTRNAME holds the upper-case key. Each block
        ' writes the two separately, so renaming one leaves the other as it was.
        Machine = Machine + ":ATTRSHORT=Machine Name" + vbCrLf
        ' The box text goes in as is, and an empty TextBox gives an empty string. In that case the
        ' line is ":ATTRDEFAULT=" with nothing after the equals sign. For example, "VF2" in the
        ' box yields ":ATTRDEFAULT=VF2" followed by CR LF.
        Machine = Machine + ":ATTRDEFAULT=" & txtMachineName.Text + vbCrLf
        ' From CODETYPE through ATTREND, the machine name and controller blocks match line for
        ' line. The only difference is the word inside WORD_ADDRESS_BEF.
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        ' Every WORD_ADDRESS_BEF value starts with "|(|" and ends with "=". Every matching
        ' WORD_ADDRESS_AFT is "|)". Labels of more than one word join their words with "|" instead
        ' of spaces, as in "|(|CAMWORKS|VERSION=".
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        ' LEFT_PLACES and RIGHT_PLACES are 0 in every block that has them, so no block here asks
        ' for digits on either side.
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        ' This ATTREND closes the machine name block, and the separator on the next line opens the
        ' controller block. The three fixed blocks with their separators come to 16 + 16 + 9 = 41
        ' lines, and each line ends in CR LF.
        Machine = Machine + ":ATTREND" + vbCrLf
        Machine = Machine + "*-----------------------------------" + vbCrLf
        ' The controller key is written with an underscore, while every other ATTRNAME uses spaces
        ' between words. Only the literal text is emitted, so keep each key exactly as it stands.
        Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Controller Type" + vbCrLf
        ' The + operator binds tighter than &, so this line groups as (Machine + ":ATTRDEFAULT=")
        ' & (txtController.Text + vbCrLf). All operands are strings, so the grouping yields the
        ' same text as a left-to-right join. For example, "ABC" in the box gives
        ' ":ATTRDEFAULT=ABC".
        Machine = Machine + ":ATTRDEFAULT=" & txtController.Text + vbCrLf
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        Machine = Machine + "*-----------------------------------" + vbCrLf
        ' The traverse block is shorter than the others. It has no CODETYPE, word address, places,
        ' unit or ATTRUSED lines.
        Machine = Machine + ":ATTRNAME=TRAVERSE RATE" + vbCrLf
        ' The traverse block starts with the same header lines as the other blocks, in the same
        ' order. Only its ATTRVTYPE and ATTRINLEN values differ from the machine and controller
        ' headers.
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=DECIMAL" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=10" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Traverse Rate" + vbCrLf
        ' The attribute is declared DECIMAL, but the box text is inserted without any number
        ' check.
        Machine = Machine + ":ATTRDEFAULT=" & txtTraverse.Text + vbCrLf
        ' This ATTREND ends the last fixed block. Nothing more is appended unless one of the six
        ' check boxes below is Checked. With every box off, Machine ends here after 41 lines.
        Machine = Machine + ":ATTREND" + vbCrLf
        ' Optional blocks are appended in a fixed order: version, version date, library version,
        ' library subversion, licence number, then licence expiration date. Each block depends
        ' only on its check box being Checked, so an Indeterminate box counts as off.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
            ' Each optional block appends its own separator. An unchecked block therefore leaves
            ' no stray separator, and the blocks that remain still run separator, content, ATTREND
            ' in turn.
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=CAMWORKS VERSION" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Version" + vbCrLf
            ' The version box is read inside its own TextChanged handler, so it already holds the
            ' new text. Typing "1" after "2." produces ":ATTRDEFAULT=2.1" here.
            Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersion.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" + vbCrLf
            ' Only the version, version date and library blocks carry :VAR and :ATTRSPACES lines.
            ' The two licence blocks omit both.
            Machine = Machine + ":VAR=CAMWORKS VERSION" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            ' In every block that has ATTRSPACES, it sits after RIGHT_PLACES and before UNITFLAG.
            ' In the same blocks, :VAR sits between the two WORD_ADDRESS lines. Keep this order in
            ' both Machine and the preview.
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            ' With VAR and ATTRSPACES, each of the first four optional blocks runs to 18 lines
            ' including its separator, and each licence block runs to 16. With all six boxes
            ' checked, Machine grows from 41 to 41 + 4 × 18 + 2 × 16 = 145 lines.
            Machine = Machine + ":ATTREND" + vbCrLf
            ' The preview box is reset and refilled only while this box is checked. When it is
            ' unchecked, the preview keeps whatever it showed last. Its lines repeat the block
            ' just added to Machine, so a change to one must be copied to the other.
            txtMachCode.Text = ""
            ' Each line here reads txtMachCode.Text back, appends one line and assigns the result,
            ' so the box is rebuilt a line at a time. Writing to txtMachCode does not raise
            ' txtCAMWorksVersion.TextChanged, so this handler does not call itself.
            txtMachCode.Text = txtMachCode.Text + "*-----------------------------------" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRNAME=CAMWORKS VERSION" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRVTYPE=CHARACTER" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRSEL=N" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRINLEN=30" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRSHORT=Version" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRDEFAULT=" & txtCAMWorksVersion.Text + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":CODETYPE=FORMAT" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":VAR=CAMWORKS VERSION" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":LEFT_PLACES=0" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":RIGHT_PLACES=0" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRSPACES=YES" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":UNITFLAG=NON_CONVERT" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRUSED=1" + vbCrLf
            ' The preview ends here holding only the version block. This handler never writes the
            ' date, library or licence blocks it adds to Machine into txtMachCode.
            txtMachCode.Text = txtMachCode.Text + ":ATTREND" + vbCrLf
        End If
        ' The date block reads txtCAMWorksVersionDate.Text as it stands at this moment. A rebuild
        ' triggered by the version box therefore picks up any date typed since the last rebuild.
        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=VERSION DATE" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Version Date" + vbCrLf
            ' When the date box is checked but its text box is empty, the block is still emitted
            ' and its default line reads ":ATTRDEFAULT=".
            Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" + vbCrLf
            Machine = Machine + ":VAR=VERSION DATE" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        ' The library blocks come after the date block and before the licence blocks. Reordering
        ' these If statements changes the block order in Machine. Both handlers would need the
        ' same change for their output to stay the same.
        If chkLibraryVersion.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=LIBRARY VERSION" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Library Version" + vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtLibraryVersion.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" + vbCrLf
            ' The library VAR values use an underscore, while the version and date VAR values use
            ' a space. Each is emitted exactly as written.
            Machine = Machine + ":VAR=LIBRARY_VERSION" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        ' Each If tests only its own check box, so any subset of the six optional blocks can
        ' appear. For example, checking only library subversion and licence expiration adds 18 +
        ' 16 = 34 lines after the fixed 41, giving 75.
        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=LIBRARY SUBVERSION" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Library Subversion" + vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtLibrarySubVersion.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" + vbCrLf
            Machine = Machine + ":VAR=LIBRARY_SUBVERSION" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        ' The licence number block always gets an empty default. & "" adds nothing, so the line is
        ' ":ATTRDEFAULT=" plus CR LF.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=SYS LICENSE" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=System License Number" + vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & "" + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            ' The licence BEF values join three and four words with "|", more than any other
            ' block. They still follow the "|(|...=" pattern and are closed by "|)".
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        ' Neither licence block takes any text from the form. Their check boxes only decide
        ' whether each block appears.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            ' The expiration block has the same 16-line shape as the licence number block. Their
            ' only differences are the key, the short label and the BEF words.
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=SYS EXPIRATION DATE" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=System License Expiration Date" + vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & "" + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            ' When this last If finishes, the method returns nothing. Its result exists only in
            ' the Machine field, which the next run of either handler clears and rebuilds.
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
    End Sub
    'This is modified for usage with CAMWorks
    Private Sub txtCAMWorksVersionDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersionDate.Click
        'Build the MACHINE Section of the .machine group
        Machine = ""
        ' This runs on a click in the date box, not on typing. Edits to the date therefore reach
        ' Machine only after a click here or a change in the version box. The Machine text built
        ' here matches the version handler line for line; only the preview step differs.
        Machine = Machine + "*-----------------------------------" + vbCrLf
        ' Both handlers assign Machine from scratch, so whichever of the two ran last decides its
        ' whole content. Nothing merges the results of the two handlers.
        Machine = Machine + ":ATTRNAME=MACHINE NAME" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Machine Name" + vbCrLf
        ' The machine name is read when the click happens. Neither handler here runs on typing in
        ' txtMachineName, so a new name reaches Machine only on the next version change or
        ' date-box click.
        Machine = Machine + ":ATTRDEFAULT=" & txtMachineName.Text + vbCrLf
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        ' The separators and block boundaries here must match the version handler. Both handlers
        ' write to the same field, and any difference would make Machine depend on which event
        ' fired last.
        Machine = Machine + "*-----------------------------------" + vbCrLf
        Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=60" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Controller Type" + vbCrLf
        Machine = Machine + ":ATTRDEFAULT=" & txtController.Text + vbCrLf
        Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbCrLf
        Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
        Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
        Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
        Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
        Machine = Machine + ":ATTRUSED=1" + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        Machine = Machine + "*-----------------------------------" + vbCrLf
        ' The traverse block's eight lines between separator and ATTREND are kept here too. It
        ' lacks CODETYPE, the word address lines, the places lines, UNITFLAG and ATTRUSED, as in
        ' the version handler.
        Machine = Machine + ":ATTRNAME=TRAVERSE RATE" + vbCrLf
        Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
        Machine = Machine + ":ATTRVTYPE=DECIMAL" + vbCrLf
        Machine = Machine + ":ATTRSEL=N" + vbCrLf
        Machine = Machine + ":ATTRINLEN=10" + vbCrLf
        Machine = Machine + ":ATTRSHORT=Traverse Rate" + vbCrLf
        ' As in the version handler, traverse text is inserted unchecked. An empty box leaves
        ' ":ATTRDEFAULT=" with no value.
        Machine = Machine + ":ATTRDEFAULT=" & txtTraverse.Text + vbCrLf
        Machine = Machine + ":ATTREND" + vbCrLf
        ' In this handler the version block goes into Machine only. The preview step is tied to
        ' the date check box instead of this one.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=CAMWORKS VERSION" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Version" + vbCrLf
            ' The version box is read at click time. Because the version handler runs on every
            ' change to that box, this text matches what that handler last used.
            Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersion.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" + vbCrLf
            Machine = Machine + ":VAR=CAMWORKS VERSION" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=VERSION DATE" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Version Date" + vbCrLf
            ' The default here reads the box that was just clicked. Typing "Rev A" and then
            ' clicking yields ":ATTRDEFAULT=Rev A" in both Machine and the preview.
            Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" + vbCrLf
            Machine = Machine + ":VAR=VERSION DATE" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
            ' Here the preview shows the version date block instead of the version block.
            ' Whichever handler ran last with its box checked decides what the preview holds.
            txtMachCode.Text = ""
            ' This uses the same read-back-and-append pattern as the version preview. The box is
            ' cleared first, so afterwards it holds only this one block of 18 lines, separator
            ' included.
            txtMachCode.Text = txtMachCode.Text + "*-----------------------------------" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRNAME=VERSION DATE" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRVTYPE=CHARACTER" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRSEL=N" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRINLEN=30" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRSHORT=Version Date" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":CODETYPE=FORMAT" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":VAR=VERSION DATE" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":LEFT_PLACES=0" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":RIGHT_PLACES=0" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRSPACES=YES" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":UNITFLAG=NON_CONVERT" + vbCrLf
            txtMachCode.Text = txtMachCode.Text + ":ATTRUSED=1" + vbCrLf
            ' If chkCAMWorksVersionDate is not Checked, this handler never touches txtMachCode. A
            ' preview left by the version handler then stays on screen unchanged.
            txtMachCode.Text = txtMachCode.Text + ":ATTREND" + vbCrLf
        End If
        If chkLibraryVersion.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=LIBRARY VERSION" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Library Version" + vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtLibraryVersion.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" + vbCrLf
            Machine = Machine + ":VAR=LIBRARY_VERSION" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        ' The subversion block here matches the version handler's copy line for line, including
        ' its underscore VAR value and 30-character input length.
        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=LIBRARY SUBVERSION" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=Library Subversion" + vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtLibrarySubVersion.Text + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" + vbCrLf
            Machine = Machine + ":VAR=LIBRARY_SUBVERSION" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":ATTRSPACES=YES" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        ' The licence number block here ignores the form's text boxes, as in the version handler.
        ' Only its check box decides whether the block appears.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=SYS LICENSE" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=System License Number" + vbCrLf
            ' As above, the licence number default is always empty regardless of anything entered
            ' on the form.
            Machine = Machine + ":ATTRDEFAULT=" & "" + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
        ' Both handlers end with the licence expiration block, so the tail of Machine is the same
        ' whichever handler built it.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            Machine = Machine + "*-----------------------------------" + vbCrLf
            Machine = Machine + ":ATTRNAME=SYS EXPIRATION DATE" + vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" + vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" + vbCrLf
            Machine = Machine + ":ATTRSEL=N" + vbCrLf
            Machine = Machine + ":ATTRINLEN=30" + vbCrLf
            Machine = Machine + ":ATTRSHORT=System License Expiration Date" + vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & "" + vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" + vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" + vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" + vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" + vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" + vbCrLf
            Machine = Machine + ":ATTRUSED=1" + vbCrLf
            ' Every block, fixed or optional, closes with ":ATTREND" plus CR LF. Machine therefore
            ' always ends with that line, whichever boxes are checked.
            Machine = Machine + ":ATTREND" + vbCrLf
        End If
    End Sub
End Class
