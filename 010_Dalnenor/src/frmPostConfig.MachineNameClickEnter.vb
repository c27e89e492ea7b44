' Builds a plain-text machine description out of attribute blocks taken from the form's text boxes
' and check boxes, and shows the first block in txtMachCode. The Click and Enter handlers of
' txtMachineName run the same sequence, so the text is regenerated whenever the box is clicked or
' gains focus. Each run clears the shared Machine field and then appends blocks in a fixed order:
' machine name, controller type, Z home and traverse rate, then up to six optional blocks chosen
' by check boxes. Each block is a dashed separator line, then KEY=value lines, then :ATTREND, and
' every line ends in vbNewLine. Values are copied from the controls' Text as it stands when the
' event fires, with no validation or escaping.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Rebuilds Machine from scratch on every click. Clicking the box while it does not have focus
    ''' raises Enter as well. Because both handlers start from an empty string, the second run
    ''' yields identical text instead of doubling the blocks.
    ''' </summary>
    Private Sub txtMachineName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Click
        ' Resetting first keeps repeated clicks from piling up copies. Without it, each click
        ' would append another full set of blocks to the text left by the previous run.
        Machine = ""
        ' Every block opens with this dashed separator and closes with :ATTREND. Keep that pairing
        ' when adding a block so all blocks are delimited the same way.
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        ' ATTRINLEN is a fixed figure per block: 60 here and for the controller, 3 for Z home, 10
        ' for traverse rate and 30 for the optional blocks. Nothing in this handler checks the
        ' entered text against it, so a 70-character machine name is still written in full.
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
        ' The text box value is inserted as is. With txtMachineName.Text = "MILL1" this line
        ' becomes ":ATTRDEFAULT=MILL1", and an empty box gives ":ATTRDEFAULT=" with nothing after
        ' the equals sign. A value containing a line break would spill onto an extra line inside
        ' the block.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        ' In every FORMAT block the BEF string starts with |(| and the AFT string is |). The
        ' blocks differ only in the pipe-joined label before the equals sign.
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        ' Every block that writes CODETYPE=FORMAT also writes UNITFLAG=NON_CONVERT and ATTRUSED=1;
        ' the two DECIMAL blocks below write none of these lines.
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
        ' The text box is set here, after the first block only. It therefore shows just the 16
        ' machine-name lines, the last being :ATTREND with its own vbNewLine. The appends below
        ' build new strings in Machine and leave the text box unchanged, because .NET strings are
        ' immutable.
        txtMachCode.Text = Machine

        ' Controller type uses the same 16-line layout as the machine-name block, with its default
        ' from txtController.Text. It is always written, whatever the check boxes hold.
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine

        ' Z home and traverse rate are short 9-line DECIMAL blocks with no CODETYPE, word-address,
        ' places or unit lines. Their defaults are not parsed, so text such as "abc" in
        ' txtMillHome is written as it stands.
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=3" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine

        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=10" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
        ' txtTraverse.Text is read only when the event fires, so a value typed into it later is
        ' reflected only at the next Click or Enter on the name box; the same holds for every
        ' control read here.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine


        ' CheckState = 1 matches CheckState.Checked only. An unchecked box (0) or an Indeterminate
        ' one (2) leaves the block out entirely rather than writing an empty one.
        If chkCAMWorksVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            ' The label tokens mirror the attribute name, split by pipes. This block, the
            ' version-date block and the two library blocks also carry a VAR line and
            ' ATTRSPACES=YES, which the two license blocks lack, so these four blocks run to 18
            ' lines instead of 16.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbNewLine
            ' VAR values are written verbatim and their spellings differ: a space here and in
            ' VERSION DATE, an underscore in LIBRARY_VERSION and LIBRARY_SUBVERSION. Anything that
            ' matches on them must use exactly these forms.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        ' Optional blocks follow the order of these If statements. With only the version-date and
        ' license boxes checked, the traverse block is followed by VERSION DATE and then SYS
        ' LICENSE, and the skipped blocks leave no trace.
        If chkCAMWorksVersionDate.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=VERSION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version Date" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbNewLine
            Machine = Machine & ":VAR=VERSION DATE" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If


        ' The library version and subversion blocks repeat the version-block layout, reading
        ' txtLibraryVersion and txtLibrarySubVersion respectively.
        If chkLibraryVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Library Version" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbNewLine
            Machine = Machine & ":VAR=LIBRARY_VERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        If chkLibrarySubVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Library Subversion" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbNewLine
            Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        ' Both license blocks write an empty ATTRDEFAULT and read no text box, so checking them
        ' always adds the same fixed 16 lines regardless of what else is on the form.
        If chkSysLicense.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Number" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        ' This is the last optional block. With no box checked Machine holds 16+16+9+9 = 50 lines.
        ' With all six checked it adds 4×18 + 2×16 = 104 more, 154 lines in all, none of which
        ' appear in txtMachCode.
        If chkLicenseExperationDate.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

    End Sub

    ''' <summary>
    ''' Performs the same rebuild as the Click handler line for line, so gaining focus by the
    ''' keyboard, for example by tabbing in, refreshes the text too. Any change to a block must be
    ''' made in both handlers, or the two events will produce different output depending on how the
    ''' box was reached.
    ''' </summary>
    Private Sub txtMachineName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMachineName.Enter

        ' Both handlers write the shared Machine field, so its content is whatever the last of
        ' them to run produced.
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
        ' The value is again taken verbatim at the moment of entering, before anything the user
        ' types into the box during this visit.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
        ' As in the Click handler, only the machine-name block reaches txtMachCode; the blocks
        ' appended below exist only in Machine.
        txtMachCode.Text = Machine

        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
        ' The controller block is unconditional here too, so it is present even when txtController
        ' is empty, with a bare ":ATTRDEFAULT=".
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine

        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        ' ATTRVTYPE is DECIMAL only for Z home and traverse rate; every other block in both
        ' handlers is CHARACTER.
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=3" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine

        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=10" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine


        ' The same Checked-only test as in the Click handler: an Indeterminate box is treated like
        ' an unchecked one.
        If chkCAMWorksVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbNewLine
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        ' If the version box is unchecked but this one is checked, the version-date block follows
        ' the traverse block directly, because each optional block depends only on its own check
        ' box.
        If chkCAMWorksVersionDate.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=VERSION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version Date" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbNewLine
            Machine = Machine & ":VAR=VERSION DATE" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If


        ' The library blocks read txtLibraryVersion and txtLibrarySubVersion exactly as the Click
        ' handler does; keep the VAR spellings identical in both places.
        If chkLibraryVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Library Version" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbNewLine
            Machine = Machine & ":VAR=LIBRARY_VERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        If chkLibrarySubVersion.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Library Subversion" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbNewLine
            Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        ' The license number block keeps its empty default and reads no text box, matching the
        ' Click handler.
        If chkSysLicense.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Number" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If

        ' The expiration-date block is the final one here as in the Click handler, so the two
        ' handlers end their text with the same block order.
        If chkLicenseExperationDate.CheckState = 1 Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
        End If
    End Sub
End Class
