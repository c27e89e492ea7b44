' Rebuilds the form's Machine text each time the system-license check box changes. The result is a
' list of attribute records, one per field, and each record opens with a dashed separator line and
' closes with ":ATTREND". Three records (machine name, controller type, traverse rate) are written
' every time, with defaults copied from text boxes. Further records are appended only for each
' option check box whose CheckState is Checked at that moment. When the license box is checked, a
' license record is added to Machine and also written alone into txtMachCode. When the box is
' cleared, txtMachCode is emptied instead.
Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after every change of chkSysLicense, whether from a click or from code setting Checked
    ''' or CheckState. Changes to the other option boxes or text boxes don't trigger this handler,
    ''' so Machine keeps their values as they were the last time chkSysLicense changed.
    ''' </summary>
    Private Sub chkSysLicense_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSysLicense.CheckedChanged

        ' Checked is True for both the Checked and Indeterminate states, so an indeterminate box
        ' takes this branch. The two branches otherwise repeat the same records in the same order,
        ' so an edit to a shared record must be made in both to keep the outputs matching apart
        ' from the license record.
        If chkSysLicense.Checked = True Then
            ' Starting from an empty string means repeated toggling never piles up records; every
            ' call yields a complete fresh list built only from the current control states.
            Machine = ""
            ' All operands are strings, so mixing + and & gives plain concatenation in written
            ' order even though & binds looser than +. Each record line is a colon-prefixed
            ' KEY=VALUE pair ended with CR LF, and the dashed line separates one record from the
            ' previous one.
            Machine = Machine + "*-----------------------------------" & vbCrLf
            Machine = Machine + ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine + ":ATTRSEL=N" & vbCrLf
            Machine = Machine + ":ATTRINLEN=60" & vbCrLf
            Machine = Machine + ":ATTRSHORT=Machine Name" & vbCrLf
            ' Text box content is inserted exactly as typed, with no trimming or checking. An
            ' empty box leaves the line as ":ATTRDEFAULT=" with nothing after the equals sign, and
            ' the fixed ATTRINLEN of 60 is not compared against the text's length here.
            Machine = Machine + ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine + ":ATTRUSED=1" & vbCrLf
            Machine = Machine + ":ATTREND" & vbCrLf
            Machine = Machine + "*-----------------------------------" & vbCrLf
            Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine + ":ATTRSEL=N" & vbCrLf
            Machine = Machine + ":ATTRINLEN=60" & vbCrLf
            Machine = Machine + ":ATTRSHORT=Controller Type" & vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtController.Text & vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine + ":ATTRUSED=1" & vbCrLf
            Machine = Machine + ":ATTREND" & vbCrLf
            Machine = Machine + "*-----------------------------------" & vbCrLf
            ' Traverse rate is the only record typed DECIMAL, and it has the shortest ATTRINLEN,
            ' 10. txtTraverse.Text is still copied verbatim, so no numeric parsing or range check
            ' happens in this handler.
            Machine = Machine + ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine + ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine + ":ATTRSEL=N" & vbCrLf
            Machine = Machine + ":ATTRINLEN=10" & vbCrLf
            Machine = Machine + ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            ' This record closes right after its default and carries none of the CODETYPE,
            ' WORD_ADDRESS, places, UNITFLAG or ATTRUSED keys that the neighbouring records have.
            Machine = Machine + ":ATTREND" & vbCrLf

            ' Each optional record is gated on CheckState = Checked rather than on Checked, so a
            ' box left Indeterminate omits its record. The four version records share one layout
            ' and differ only in name, label, default source, WORD_ADDRESS_BEF and VAR. They also
            ' add VAR and ATTRSPACES=YES keys, which the three fixed records lack.
            If chkCAMWorksVersion.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Version" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                ' WORD_ADDRESS_BEF joins its words with pipe characters, while the VAR value on
                ' the next line keeps a space; both strings are written exactly as given, with no
                ' conversion between the two forms.
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
                Machine = Machine + ":VAR=CAMWORKS VERSION" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
            ' Records are appended in a fixed order regardless of which boxes are ticked. For
            ' example, with only CAMWorks version and library version checked and the license box
            ' Checked, Machine ends with six records: machine name, controller, traverse rate,
            ' CAMWorks version, library version, then the system license record.
            If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=VERSION DATE" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Version Date" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
                Machine = Machine + ":VAR=VERSION DATE" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
            If chkLibraryVersion.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=LIBRARY VERSION" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Library Version" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
                Machine = Machine + ":VAR=LIBRARY_VERSION" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
            ' The subversion default comes from txtLibrarySubVersion and, like the other version
            ' defaults, is copied without change. This is the last version record, so it always
            ' precedes the license and expiration records when those are present.
            If chkLibrarySubVersion.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Library Subversion" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
                Machine = Machine + ":VAR=LIBRARY_SUBVERSION" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
            ' Inside this branch the test fails only when chkSysLicense is Indeterminate. In that
            ' case neither the license record is appended nor txtMachCode touched, so txtMachCode
            ' keeps whatever it held before.
            If chkSysLicense.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=SYS LICENSE" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=System License Number" & vbCrLf
                ' Unlike the fixed and version records, the license default is always written
                ' empty rather than taken from a text box, so this line is always the bare
                ' ":ATTRDEFAULT=".
                Machine = Machine + ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
                ' txtMachCode is cleared and then filled with a copy of exactly the record just
                ' appended to Machine, so it holds that one record and nothing from the other
                ' fields. Each following assignment replaces the box's whole text with the old
                ' text plus one line. The two copies are separate literals, so a change to one
                ' must be repeated in the other to keep them identical.
                txtMachCode.Text = ""
                txtMachCode.Text = txtMachCode.Text + "*-----------------------------------" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRNAME=SYS LICENSE" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRVTYPE=CHARACTER" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRSEL=N" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRINLEN=30" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRSHORT=System License Number" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRDEFAULT=" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":CODETYPE=FORMAT" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":LEFT_PLACES=0" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":RIGHT_PLACES=0" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":UNITFLAG=NON_CONVERT" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTRUSED=1" & vbCrLf
                txtMachCode.Text = txtMachCode.Text + ":ATTREND" & vbCrLf
            End If
            ' The expiration record is appended after the license record, so when both apply it is
            ' the last record in Machine. It is never copied into txtMachCode.
            If chkLicenseExperationDate.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=System License Expiration Date" & vbCrLf
                ' As with the license record, the expiration default is always empty rather than
                ' read from a text box.
                Machine = Machine + ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
        Else
            Machine = ""
            Machine = Machine + "*-----------------------------------" & vbCrLf
            Machine = Machine + ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine + ":ATTRSEL=N" & vbCrLf
            Machine = Machine + ":ATTRINLEN=60" & vbCrLf
            Machine = Machine + ":ATTRSHORT=Machine Name" & vbCrLf
            ' This and the other fixed defaults are read again from the text boxes at this moment,
            ' so unchecking the license box also refreshes any name, controller or traverse text
            ' edited since the last toggle.
            Machine = Machine + ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine + ":ATTRUSED=1" & vbCrLf
            Machine = Machine + ":ATTREND" & vbCrLf
            Machine = Machine + "*-----------------------------------" & vbCrLf
            Machine = Machine + ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine + ":ATTRSEL=N" & vbCrLf
            Machine = Machine + ":ATTRINLEN=60" & vbCrLf
            Machine = Machine + ":ATTRSHORT=Controller Type" & vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtController.Text & vbCrLf
            Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
            Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine + ":ATTRUSED=1" & vbCrLf
            Machine = Machine + ":ATTREND" & vbCrLf
            Machine = Machine + "*-----------------------------------" & vbCrLf
            Machine = Machine + ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine + ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine + ":ATTRSEL=N" & vbCrLf
            Machine = Machine + ":ATTRINLEN=10" & vbCrLf
            Machine = Machine + ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine + ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            Machine = Machine + ":ATTREND" & vbCrLf

            ' Gating matches the checked path. For example, with all four version boxes checked
            ' and the license box cleared, Machine holds the three fixed records followed by
            ' CAMWorks version, version date, library version and library subversion, seven
            ' records in all.
            If chkCAMWorksVersion.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Version" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
                Machine = Machine + ":VAR=CAMWORKS VERSION" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
            If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=VERSION DATE" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Version Date" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
                Machine = Machine + ":VAR=VERSION DATE" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
            ' The library records use the same layout as the CAMWorks records, so adding a field
            ' in one of these blocks means adding it to the matching block in the checked branch
            ' as well.
            If chkLibraryVersion.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=LIBRARY VERSION" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Library Version" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
                Machine = Machine + ":VAR=LIBRARY_VERSION" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
            If chkLibrarySubVersion.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=Library Subversion" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
                Machine = Machine + ":VAR=LIBRARY_SUBVERSION" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If

            ' Clearing txtMachCode removes the license record written when the box was last
            ' checked, so after unchecking, txtMachCode is empty. It sits before the expiration
            ' test, but that test never touches txtMachCode, so this position does not change the
            ' result.
            txtMachCode.Text = ""
            ' The expiration record does not depend on the license box, and both branches append
            ' the same record. For example, with the expiration box checked, a checked license box
            ' ends Machine with the license record then the expiration record. Unchecking it
            ' leaves the expiration record last, directly after whichever version records are
            ' present.
            If chkLicenseExperationDate.CheckState = CheckState.Checked Then
                Machine = Machine + "*-----------------------------------" & vbCrLf
                Machine = Machine + ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
                Machine = Machine + ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine + ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine + ":ATTRSEL=N" & vbCrLf
                Machine = Machine + ":ATTRINLEN=30" & vbCrLf
                Machine = Machine + ":ATTRSHORT=System License Expiration Date" & vbCrLf
                Machine = Machine + ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine + ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
                Machine = Machine + ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine + ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine + ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine + ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine + ":ATTRUSED=1" & vbCrLf
                Machine = Machine + ":ATTREND" & vbCrLf
            End If
        End If
    End Sub

End Class
