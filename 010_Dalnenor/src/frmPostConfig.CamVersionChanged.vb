' Builds the form's Machine string from a set of attribute entries, each made of a separator line,
' an ATTRNAME line, a run of KEY=value lines and an ATTREND line, and copies one entry into the
' txtMachCode box. Two event handlers share this work: typing in txtCAMWorksVersion and clicking
' txtCAMWorksVersionDate each throw Machine away and rebuild it from the current text boxes and
' checkbox states. Four entries are always written, then up to six more, one for each checked box,
' always in the same order. Given the same form state, both handlers produce identical Machine
' text; they differ only in which optional entry, if any, replaces the contents of txtMachCode.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to the version box, so Machine is rebuilt once per keystroke or paste.
    ''' The result depends only on the form's state at that moment, not on any earlier value of
    ''' Machine. Any edit to an entry here must also be made in txtCAMWorksVersionDate_Click.
    ''' Otherwise Machine will differ depending on which of the two events fired last.
    ''' </summary>
    Private Sub txtCAMWorksVersion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersion.TextChanged
        ' Clearing Machine first is what lets an unchecked box drop its entry. Without it, each
        ' rebuild would append a second copy of every entry to the previous text.
        Machine = ""
        ' Each entry opens with this separator and closes with ATTREND. Every line ends in
        ' vbNewLine, so the finished string also ends with a line break.
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
        ' The machine name box text goes in as typed, with no trimming or checks. An empty box
        ' leaves the line as ':ATTRDEFAULT=' with nothing after it. A line break typed into the
        ' box would split this entry across two lines.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        ' The BEF and AFT lines are written as literal text. The BEF text differs in every
        ' formatted entry, while the AFT text is '|)' in each of them.
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        ' Every formatted entry in both handlers sets both place counts to 0.
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Controller Type" & vbNewLine
        ' Like the machine name, the controller box text is inserted unchanged. An empty box
        ' yields a bare ':ATTRDEFAULT='.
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
        ' The Z home entry is shorter than the character entries: after ATTRDEFAULT it goes
        ' straight to ATTREND. It has no CODETYPE, word-address, place-count, UNITFLAG or ATTRUSED
        ' lines.
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        ' Z home is the only entry with an input length of 3. The two DECIMAL entries use 3 and
        ' 10, and every character entry uses 60 or 30.
        Machine = Machine & ":ATTRINLEN=3" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
        ' The entry is typed DECIMAL, but the Z home box text is not parsed or checked here. A
        ' value such as 'abc' is written exactly as typed.
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
        Machine = Machine & "*-----------------------------------" & vbNewLine
        ' The traverse entry has the same reduced 9-line shape as Z home, with an input length of
        ' 10.
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=10" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbNewLine
        ' The traverse box text is written unchecked, like Z home. Machine never holds more than
        ' one copy of this entry because of the reset at the top.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        ' At this point the four fixed entries are in place: 16 lines each for the name and the
        ' controller entry and 9 each for Z home and traverse, 50 lines in all. This is the
        ' whole of Machine when no box is checked.
        Machine = Machine & ":ATTREND" & vbNewLine


        ' The six optional blocks run in a fixed order: version, version date, library version,
        ' library subversion, licence number, expiration date. So the order in which boxes were
        ' checked has no effect on the order of the entries.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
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
            ' This entry and the next three each carry a VAR line and ATTRSPACES=YES, which is
            ' what makes them 18 lines long.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
            Machine = Machine & ":ATTRSPACES=YES" & vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine = Machine & ":ATTRUSED=1" & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine

            ' txtMachCode is emptied and then receives only the version entry, not the whole
            ' Machine string. When this box is unchecked the block is skipped and txtMachCode
            ' keeps whatever it last held.
            txtMachCode.Text = ""
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CAMWORKS VERSION" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Version" & vbNewLine
            ' This is the same text just written into Machine, so the box shows exactly the
            ' version entry that Machine now contains.
            txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":VAR=CAMWORKS VERSION" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbNewLine

        End If
        ' The date entry reads the date box text at this moment. In this handler txtMachCode is
        ' left untouched even when this box is checked.
        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=VERSION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Version Date" & vbNewLine
            ' An empty date box gives a bare ':ATTRDEFAULT=' line. The entry is still written
            ' whenever the box is checked.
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
        ' The library version entry follows the same 18-line layout as the version entries and
        ' takes its default from txtLibraryVersion.
        If chkLibraryVersion.CheckState = CheckState.Checked Then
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
        ' The library subversion entry mirrors the library version entry, reading
        ' txtLibrarySubVersion for its default.
        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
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
        If chkSysLicense.CheckState = CheckState.Checked Then
            ' The licence entries have no VAR or ATTRSPACES lines, so each is 16 lines. With every
            ' option checked, Machine totals 50 + 4 × 18 + 2 × 16 = 154 lines.
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Number" & vbNewLine
            ' The licence number entry reads no text box: its default is always empty, so only the
            ' checkbox controls whether it appears.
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
        ' The expiration entry is the second 16-line licence entry. Its inclusion depends solely
        ' on chkLicenseExperationDate.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbNewLine
            ' As with the licence number, no form value is written here. The default line is
            ' always ':ATTRDEFAULT=' with nothing after it.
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
    ''' Clicking the date box rebuilds Machine with the same steps as the version handler. Typing in
    ''' the date box without clicking does not run this code, so Machine keeps the date text from
    ''' the last rebuild until one of the two events fires again.
    ''' </summary>
    Private Sub txtCAMWorksVersionDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersionDate.Click
        ' This reset has the same role as in the version handler: it drops entries for boxes that
        ' have since been unchecked.
        Machine = ""
        Machine = Machine & "*-----------------------------------" & vbNewLine
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbNewLine
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
        Machine = Machine & ":ATTRSEL=N" & vbNewLine
        Machine = Machine & ":ATTRINLEN=60" & vbNewLine
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbNewLine
        ' The fixed entries read the same four boxes as in the version handler, unchanged and
        ' unchecked.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
        Machine = Machine & ":CODETYPE=FORMAT" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
        Machine = Machine & ":LEFT_PLACES=0" & vbNewLine
        Machine = Machine & ":RIGHT_PLACES=0" & vbNewLine
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbNewLine
        Machine = Machine & ":ATTRUSED=1" & vbNewLine
        Machine = Machine & ":ATTREND" & vbNewLine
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
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
        ' The four fixed entries end here, 50 lines, matching the version handler exactly.
        Machine = Machine & ":ATTREND" & vbNewLine


        ' Unlike the version handler, this block only appends to Machine and never writes
        ' txtMachCode.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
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
        ' In this handler the date entry is the one copied into txtMachCode.
        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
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
            ' txtMachCode is cleared and then holds only the date entry, replacing any version
            ' entry the other handler put there. When the date box is unchecked, txtMachCode keeps
            ' its previous text.
            txtMachCode.Text = ""
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=VERSION DATE" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Version Date" & vbNewLine
            ' The same date box text as in Machine is used, so the two copies of the entry match.
            txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":VAR=VERSION DATE" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbNewLine
            txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbNewLine

        End If
        ' The library version entry is identical to its counterpart in the version handler.
        If chkLibraryVersion.CheckState = CheckState.Checked Then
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
        ' The subversion entry likewise matches the version handler line for line.
        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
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
        ' The licence number entry has an empty default here too, so it never depends on typed
        ' input.
        If chkSysLicense.CheckState = CheckState.Checked Then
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
        ' This is the last optional entry. With every box checked, Machine reaches the same 154
        ' lines as in the version handler.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbNewLine
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine = Machine & ":ATTRSEL=N" & vbNewLine
            Machine = Machine & ":ATTRINLEN=30" & vbNewLine
            Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbNewLine
            ' The expiration default is left empty, matching the version handler.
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
