' Builds a text list of attribute entries from the form's boxes and check boxes and stores it in
' Machine, which both TextChanged handlers here rebuild from empty each time they run. Each entry
' begins with a dashed separator line, goes on with :KEY=VALUE lines and closes with :ATTREND, and
' every line ends in vbCrLf. The machine name, controller and traverse entries are always written.
' Six more entries are added in a fixed order, each only when its check box is checked. For the
' same form state both handlers leave Machine identical; they differ only in which single entry
' they also write into txtMachCode, and only when that entry's box is checked.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to txtCAMWorksVersionDate, so typing a five-character date rebuilds
    ''' Machine five times. The other boxes and check boxes it reads are taken as they stand at that
    ''' moment, so this handler picks up a later edit to them only when it runs again.
    ''' </summary>
    Private Sub txtCAMWorksVersionDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersionDate.TextChanged

        'MACHINE#
        Machine = ""
        ' Machine was cleared on the line above, so this separator is always its first line.
        ' Without the clear, each keystroke would add a whole new copy of every entry after the
        ' previous one.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The box text is copied as typed, with no trimming, length check or escaping. A name of
        ' Mill 1 gives :ATTRDEFAULT=Mill 1, and an empty box gives a bare :ATTRDEFAULT=.
        ' ATTRINLEN=60 above is only written out and is not applied to the text here. A line break
        ' inside the text would split this line in two.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' The WORD_ADDRESS_BEF and WORD_ADDRESS_AFT values are fixed literals that no box affects.
        ' The | characters are stored as part of the text; this code does not split on them.
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        ' ATTRUSED=1 is written every time for the machine and controller entries, because no
        ' check box gates either of them.
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        'CONTROLLER#
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        ' Follows the same rule as the machine name: txtController.Text goes in as typed, and an
        ' empty box leaves the value blank.
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        'TRAVERSE RATE#
        Machine = Machine & "*-----------------------------------" & vbCrLf
        ' The traverse entry is shorter than the others: it is DECIMAL, and it has no CODETYPE,
        ' word address, places, UNITFLAG or ATTRUSED lines. With every box unchecked, Machine
        ' holds 16 + 16 + 9 = 41 lines.
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        ' ATTRINLEN is 10 here, against 60 and 30 in the other entries. As elsewhere, it is only
        ' written and is never compared with the length of txtTraverse.Text.
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        ' The entry is typed DECIMAL, but txtTraverse.Text goes in with no numeric parse. Both
        ' 12.5 and an empty box pass through unchanged.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' The optional entries are tested one after another in this fixed order. Their position in
        ' Machine depends only on that order, never on which box was checked first. Only Checked
        ' is compared, so an Indeterminate check state counts as unchecked.
        If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            'VERSION NO#
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
            ' txtCAMWorksVersion.Text is read fresh on each run, even though this handler is
            ' driven by the date box. A version typed earlier therefore appears here once the date
            ' changes.
            Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            ' Each version and library entry carries two lines the fixed entries lack, :VAR= and
            ' :ATTRSPACES=YES. With its separator such an entry runs to 18 lines, against 16 for
            ' the machine, controller and license entries.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If

        ' When this box is checked, the branch writes the version-date entry twice: once appended
        ' to Machine, and once on its own into txtMachCode.
        If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
            'VERSION DATE#
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf
            ' This box is the one whose edit triggered the handler, so the new value appears here
            ' on the same keystroke.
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

            'STARTING VALUES#
            'MACHINE#
            txtMachCode.Text = ""
            ' txtMachCode was cleared on the line above, so it ends up holding only this one
            ' 18-line entry, not all of Machine. Each step reads the box's Text back and appends
            ' one line. If chkCAMWorksVersionDate is unchecked, the whole branch is skipped and
            ' txtMachCode keeps whatever it held before.
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=VERSION DATE" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Version Date" & vbCrLf
            ' This copy reads txtCAMWorksVersionDate.Text during the same run as the Machine copy
            ' above, so the two defaults always agree.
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

        ' This entry reads txtLibraryVersion, whose own edits run the second handler below. Here
        ' the box is only read.
        If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            'Library Version#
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
            ' The two library entries use underscores in their VAR names, while the version and
            ' date entries use spaces. Each name is copied exactly as written, so editing one
            ' changes only that entry's output.
            Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If

        ' txtLibrarySubVersion is read only when chkLibrarySubVersion is checked. Otherwise
        ' nothing from that box appears in Machine.
        If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            'Library SubVersion#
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

        ' Neither license entry reads any box. Their content is fixed apart from whether the check
        ' box includes them.
        If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
            'SYS LICENCE#
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
            ' ATTRDEFAULT is written empty, so Machine carries no license value. The license
            ' entries also lack :VAR= and :ATTRSPACES, which gives 16 lines each.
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

        ' chkLicenseExperationDate gates the last entry, so when it is checked this block always
        ' ends Machine. With every box checked, Machine holds 41 + 4 × 18 + 2 × 16 = 145 lines.
        If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
            'SYS LICENCE EXPIRATION DATE#
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
            ' Left empty like the license number. Whichever entry comes last, its final line ends
            ' with vbCrLf, so Machine always ends with a line break after this handler.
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
    ''' Performs the same rebuild as the handler above, running on each change to txtLibraryVersion.
    ''' It writes the same entries in the same order from the same boxes. It differs only in that
    ''' its txtMachCode copy is the library-version entry, placed inside the chkLibraryVersion
    ''' branch rather than the date branch.
    ''' </summary>
    Private Sub txtLibraryVersion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLibraryVersion.TextChanged

        'MACHINE#
        Machine = ""
        ' Machine is cleared first here too, so whichever handler ran last decides its contents.
        ' Because both handlers produce the same string for the same form state, the order in
        ' which they run does not change Machine.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' This is a verbatim copy, as in the first handler: no trimming, no length limit and no
        ' escaping.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        'CONTROLLER#
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbCrLf
        ' The controller default is read during this run, so it reflects the box as it stands when
        ' txtLibraryVersion changes.
        Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        'TRAVERSE RATE#
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        ' txtTraverse.Text is again inserted without any numeric check, even though the entry is
        ' typed DECIMAL.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' From here on, the optional entries use the same order and checks as in the first
        ' handler. Changing one handler's list without the other would make Machine depend on
        ' which of the two boxes was edited last.
        If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            'VERSION NO#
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

        ' In this handler the version-date entry goes only into Machine. txtMachCode is not
        ' touched here, so it keeps whatever the other handler left in it.
        If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
            'VERSION DATE#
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

        ' This handler refreshes txtMachCode only in this branch. With chkLibraryVersion
        ' unchecked, editing txtLibraryVersion still rebuilds Machine without a library entry, and
        ' txtMachCode stays as it was.
        If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            'Library Version#
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
            ' Reads the new text of the box being edited, so the entry reflects the current
            ' keystroke.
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

            'Starting Values#
            'MACHINE#
            txtMachCode.Text = ""
            ' txtMachCode is reset on the line above and then built by reading back its own Text
            ' and appending one line per step. It ends with exactly one 18-line library-version
            ' entry. Without the reset, the entry would be added after whatever the box held,
            ' including a version-date entry left by the other handler.
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Version" & vbCrLf
            ' Reads the same txtLibraryVersion.Text as the Machine copy above, so both copies
            ' carry the same default.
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

        ' Uses the same gate and the same content as in the first handler, so txtLibrarySubVersion
        ' shows up only while its box is checked.
        If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
            'Library SubVersion#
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

        ' As in the first handler, the license-number entry reads no box. Its presence depends
        ' only on chkSysLicense.
        If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
            'SYS LICENCE#
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
            ' The default stays empty, so the license number never carries a value from the form.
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

        ' The last optional entry. When included, it ends Machine with a vbCrLf, as every path
        ' through this handler does.
        If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
            'SYS LICENCE EXPIRATION DATE#
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
            ' Left empty, so the expiration entry holds only fixed text. This matches the first
            ' handler and keeps Machine identical whichever of the two handlers ran.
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
