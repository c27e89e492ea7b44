' Rebuilds the form's shared Machine text, a series of attribute blocks that each open with a
' dashed line and close with :ATTREND, when the library-subversion check box is cleared or the
' CAMWorks version text changes. Each rebuild starts Machine from an empty string. It writes the
' machine name, controller type and traverse rate blocks from their text boxes, then adds optional
' blocks in a fixed order for whichever check boxes are Checked. Machine and the form's controls
' are the shared state, so whichever handler ran last decides what Machine holds. Only the
' text-change handler can add a library subversion block and copy the CAMWorks version block into
' txtMachCode; clearing the check box empties txtMachCode instead.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

#Region "Check Box Changes"
    ''' <summary>
    ''' Handles both directions of the check box. The sender is cast to CheckBox, so this handler
    ''' expects to be wired only to check box events.
    ''' </summary>
    Private Sub chkLibrarySubVersion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLibrarySubVersion.CheckedChanged
        ' Checking the box only enables the text box for entry. Machine is not rebuilt on this
        ' path and keeps whatever an earlier rebuild stored.
        If CType(sender, CheckBox).Checked = True Then
            txtLibrarySubVersion.Enabled = True
        End If
        ' This is a separate test rather than an Else. Since the two conditions are opposites,
        ' exactly one branch runs per event.
        If CType(sender, CheckBox).Checked = False Then
            ' The text is cleared before the rebuild. If the box is checked again, the text box
            ' therefore starts empty, and a block later built from it gets a bare :ATTRDEFAULT=
            ' line.
            txtLibrarySubVersion.Text = ""
            txtLibrarySubVersion.Enabled = False
            ' Machine is reset rather than appended to, so each rebuild fully replaces whatever
            ' either handler stored earlier.
            Machine = ""
            ' Every block starts with this dashed separator, and every line ends in vbCrLf,
            ' including :ATTREND. That lets blocks be concatenated in any combination and still
            ' stay one entry per line.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
            ' The default is copied straight from the text box with no trimming or escaping. For
            ' example, a machine name of Mill1 gives the line :ATTRDEFAULT=Mill1, and an empty box
            ' gives :ATTRDEFAULT= with nothing after it.
            Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' The before and after word-address values are pipe-separated token strings written
            ' verbatim. This block's pair is |(|MACHINE= and |). Every later block that has a word
            ' address closes with the same |) and uses its own opening tokens.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
            ' This second fixed block has the same layout as the machine name block but takes its
            ' default from txtController.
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
            ' The traverse rate block is shorter than the others. It declares a DECIMAL value with
            ' an input length of 10 and ends right after its default, with no CODETYPE,
            ' word-address, places, unit or used lines. The three fixed blocks come to 41 lines
            ' (16 + 16 + 9), which is all Machine holds when every optional box below is
            ' unchecked.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=10" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
            ' Optional blocks follow in a fixed order: CAMWorks version, version date, library
            ' version, system license, then expiration date. Each one is written only when its
            ' box's CheckState equals Checked, so an Indeterminate box counts as unchecked.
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
                ' The optional version blocks add a :VAR line and :ATTRSPACES=YES, which the fixed
                ' blocks lack. The VAR names are emitted exactly as typed: some use a space and
                ' some an underscore, and editing them changes the emitted text.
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
            ' No LIBRARY SUBVERSION block is written on this path, because this branch runs only
            ' when that box has just been cleared.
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
            ' Emptying txtMachCode has no effect on Machine. It does mean that clearing this box
            ' also removes any CAMWorks version block the text-change handler had copied there.
            txtMachCode.Text = ""
            ' The system license block always writes an empty default, because no text box feeds
            ' it, unlike the version blocks.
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
            ' This is the last optional block. With all five optional boxes checked, the rebuilt
            ' Machine holds eight blocks: the three fixed ones plus five.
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
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Rebuilds Machine from scratch on every change to the CAMWorks version text, so each
    ''' keystroke reruns the whole build. The result reflects the current state of every feeding
    ''' text box and check box, not only the edited one.
    ''' </summary>
    Private Sub txtCAMWorksVersion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersion.TextChanged
        ' Because the build starts from an empty string, running it twice with the same control
        ' values produces the same Machine.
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
        ' These three fixed blocks match the ones written when the library subversion box is
        ' cleared, so both handlers produce identical text for these entries.
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
        ' When the CAMWorks version box is checked, its block goes into Machine and is also
        ' written again, as a standalone copy, into txtMachCode.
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
            ' txtMachCode is cleared first, so it ends up holding only this one block rather than
            ' the whole Machine text. When the CAMWorks version box is unchecked, this handler
            ' leaves txtMachCode untouched. Each append reassigns the control's Text property, so
            ' after the clear the box is rewritten 18 times, once per line.
            txtMachCode.Text = ""
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Version" & vbCrLf
            ' Both copies take their default from the same txtCAMWorksVersion text in the same
            ' handler run, so the two blocks come out identical.
            txtMachCode.Text = txtMachCode.Text & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":VAR=CAMWORKS VERSION" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSPACES=YES" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTREND" & vbCrLf
        End If
        ' The remaining optional blocks follow the same order as in the check box handler. Here, a
        ' library subversion block is inserted after the library version block.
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
        ' Only this handler writes the LIBRARY SUBVERSION block. Its default comes from
        ' txtLibrarySubVersion, which the check box handler empties and disables when the box is
        ' cleared. The block therefore appears only while that box is checked.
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
        ' The license blocks again write empty defaults and finish the text. With every optional
        ' box checked, Machine here holds nine blocks, one more than the check box handler can
        ' produce.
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
            ' Like every block, this one ends with CR LF, so anything appended to Machine
            ' afterwards starts on its own line.
            Machine = Machine & ":ATTREND" & vbCrLf
        End If
    End Sub
End Class
