' Rebuilds the Machine text from scratch each time the library subversion box changes, as a run of
' attribute blocks, each opened by a dashed line and closed by ":ATTREND". The machine name,
' controller type and traverse rate blocks are always written first. Six more blocks follow in a
' fixed order, each only when its checkbox is Checked. The text boxes' current contents are copied
' in as default values at that moment. When the subversion box is checked, txtMachCode is also
' overwritten with just the subversion block, so it differs from Machine.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on every edit to txtLibrarySubVersion, so each keystroke rebuilds the whole text. With
    ''' no boxes checked Machine ends up with 41 lines (16 + 16 + 9). With all six checked it has
    ''' 145 lines (41 + 4×18 + 2×16), every line ending in vbCrLf.
    ''' </summary>
    Private Sub txtLibrarySubVersion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLibrarySubVersion.TextChanged
        ' Clearing first keeps repeated TextChanged events from stacking duplicate blocks onto the
        ' previous result.
        Machine = ""
        ' Every block begins with this dashed separator. Any block added here should keep the same
        ' separator-first, ":ATTREND"-last shape.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The text box value is inserted exactly as typed, with no trimming or checks. An empty
        ' box gives a bare ":ATTRDEFAULT=" line.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' Each formatted block brackets its value between a BEF and an AFT word address. Every
        ' block here uses the same "|)" AFT text.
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
        ' The controller block mirrors the machine name block line for line, differing only in
        ' name, label, word address and source box.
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
        ' This block is shorter than the others: it has no CODETYPE, word addresses, place counts
        ' or UNITFLAG, and it is DECIMAL with an input length of 10. txtTraverse is copied without
        ' any numeric check.
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' Only an exact Checked state adds a block, so an Indeterminate checkbox is treated like
        ' unchecked. Skipped blocks leave nothing behind, not even a separator.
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
            ' VAR names are emitted exactly as written. These two use spaces, while the library
            ' blocks use underscores.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            ' ATTRSPACES=YES appears only in the four blocks that also carry a VAR line.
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

        ' These optional blocks always appear in this order, whatever order the boxes were ticked
        ' in.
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

        ' Only this block is written twice, into Machine and into txtMachCode, so both copies must
        ' be edited together.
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

            ' txtMachCode is reset to hold only the subversion block, not the whole Machine text.
            ' When the box is unchecked, this branch is skipped and txtMachCode keeps whatever it
            ' held before.
            txtMachCode.Text = ""
            ' Each assignment replaces the control's whole Text, so the box is rewritten once per
            ' line rather than once per block.
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Subversion" & vbCrLf
            ' This reads the same txtLibrarySubVersion value as the Machine copy above, so the two
            ' default values always match after this handler runs.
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

        ' The license blocks read no text box and always leave ATTRDEFAULT empty. Their output
        ' therefore depends only on the checkbox, and they carry no VAR or ATTRSPACES line.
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
            ' The pipe-separated word address has three words here and four in the expiration
            ' block below. They are kept as literal text.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If

        ' This is the last block appended. Whatever is checked, Machine always ends with
        ' ":ATTREND" followed by vbCrLf, because the traverse rate block already ends that way.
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
        End If

    End Sub
End Class
