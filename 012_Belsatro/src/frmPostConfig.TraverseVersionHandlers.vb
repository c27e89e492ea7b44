' Rebuilds the form's Machine string, a run of attribute definition blocks, whenever the traverse
' rate text changes or the version text box is clicked. Both handlers assemble the same content:
' three fixed blocks for machine name, controller type and traverse rate, then up to six optional
' blocks picked by check boxes in a fixed order. Each block opens with a dashed separator line,
' holds colon-prefixed KEY=VALUE lines and closes with :ATTREND, every line ending in CR LF. Each
' handler may also overwrite the txtMachCode preview with a single block, gated by FirstLoad in
' one handler and by the version check box in the other.
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    '=============================== DEFAULT MACHINING COMMENTS
    Private Sub txtTraverse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTraverse.TextChanged
        ' Machine is cleared first because every block below is appended with &=; without this
        ' reset each keystroke in txtTraverse would stack another full copy of all blocks onto the
        ' previous text.
        Machine = ""
        Machine &= "*-----------------------------------" & vbCrLf

        ' ATTRDEFAULT copies txtMachineName.Text verbatim, so an empty box yields the bare line
        ' ':ATTRDEFAULT=' and text containing a line break would split the block across extra
        ' lines. ATTRINLEN=60 is a constant and the text is neither trimmed nor length-checked
        ' here.
        Machine &= ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=60" & vbCrLf
        Machine &= ":ATTRSHORT=Machine Name" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine &= ":CODETYPE=FORMAT" & vbCrLf
        ' Every block that declares CODETYPE=FORMAT carries a BEF and AFT word-address pair, with
        ' pipes separating the tokens, e.g. '|(|MACHINE=' followed later by '|)'; keep the two
        ' lines together when editing a block.
        Machine &= ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine &= ":LEFT_PLACES=0" & vbCrLf
        Machine &= ":RIGHT_PLACES=0" & vbCrLf
        Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine &= ":ATTRUSED=1" & vbCrLf
        Machine &= ":ATTREND" & vbCrLf

        Machine &= "*-----------------------------------" & vbCrLf
        ' Mirrors the machine name block line for line, differing only in ATTRNAME, ATTRSHORT, the
        ' CONTROLLER= word address and txtController as the source of the default.
        Machine &= ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=60" & vbCrLf
        Machine &= ":ATTRSHORT=Controller Type" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine &= ":CODETYPE=FORMAT" & vbCrLf
        Machine &= ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine &= ":LEFT_PLACES=0" & vbCrLf
        Machine &= ":RIGHT_PLACES=0" & vbCrLf
        Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine &= ":ATTRUSED=1" & vbCrLf
        Machine &= ":ATTREND" & vbCrLf

        Machine &= "*-----------------------------------" & vbCrLf
        ' Traverse rate is the only block typed DECIMAL, with input length 10, and it has no
        ' CODETYPE, word-address, places, unit or ATTRUSED lines, ending right after ATTRDEFAULT.
        ' Typing 250 into txtTraverse gives ':ATTRDEFAULT=250'; the text is not parsed, so a
        ' non-numeric entry is written unchanged.
        Machine &= ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=10" & vbCrLf
        Machine &= ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine &= ":ATTREND" & vbCrLf
        ' FirstLoad gates the preview: at 0 the txtMachCode box is replaced with a copy of the
        ' traverse rate block; any other value skips the preview this once and resets the flag to
        ' 0, so later text changes rewrite the preview each time. Machine itself is rebuilt either
        ' way.
        If FirstLoad = 0 Then
            ' Assigning an empty string before appending discards whatever block the preview held,
            ' for example the version block written by the click handler below.
            txtMachCode.Text = ""
            txtMachCode.Text &= "*-----------------------------------" & vbCrLf
            txtMachCode.Text &= ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            txtMachCode.Text &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text &= ":ATTRVTYPE=DECIMAL" & vbCrLf
            txtMachCode.Text &= ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text &= ":ATTRINLEN=10" & vbCrLf
            txtMachCode.Text &= ":ATTRSHORT=Traverse Rate" & vbCrLf
            txtMachCode.Text &= ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            txtMachCode.Text &= ":ATTREND" & vbCrLf
        Else
            ' Clearing the flag makes the skip one-shot; the preview is only skipped again on a
            ' later change if FirstLoad is non-zero at that time.
            FirstLoad = 0
        End If
        ' Optional blocks follow in this order: version, version date, library version, library
        ' subversion, license number, expiration date. Each test compares against
        ' CheckState.Checked, so a box in the Indeterminate state adds nothing. With only the
        ' library version and license boxes checked, Machine ends with five blocks: the three
        ' fixed ones, then library version, then license number.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Version" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            ' Unlike the fixed blocks, the version-related blocks add a VAR line between the two
            ' word-address lines and an ATTRSPACES=YES line before UNITFLAG, and their input
            ' length drops to 30.
            Machine &= ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If

        ' The date default is taken as free text from its own text box; the block is typed
        ' CHARACTER, so no date format is checked before it is written.
        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=VERSION DATE" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Version Date" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
            Machine &= ":VAR=VERSION DATE" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        If chkLibraryVersion.CheckState = CheckState.Checked Then

            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Library Version" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
            ' This VAR value uses an underscore, whereas the two version blocks above use a space
            ' in VAR; the strings are emitted exactly as written, so any code that matches on them
            ' depends on this spelling.
            Machine &= ":VAR=LIBRARY_VERSION" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        ' Follows the library version block exactly, apart from the names and txtLibrarySubVersion
        ' as the source of the default.
        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Library Subversion" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
            Machine &= ":VAR=LIBRARY_SUBVERSION" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        ' The two license blocks take no input from the form: ATTRDEFAULT is always written empty
        ' and neither block has a VAR or ATTRSPACES line, so checking the box only adds the
        ' block's structure to Machine.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=System License Number" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        ' Last optional block; after it Machine holds between three and nine blocks, three when no
        ' box is Checked and nine when all six are.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=System License Expiration Date" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds Machine with the same blocks and order as the traverse handler, so the two must be
    ''' edited together or Machine will differ depending on which event ran last. This handler
    ''' neither reads nor changes FirstLoad.
    ''' </summary>
    Private Sub txtCAMWorksVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCAMWorksVersion.Click
        ' Reset for the same reason as in the traverse handler: every later write appends.
        Machine = ""
        Machine &= "*-----------------------------------" & vbCrLf

        Machine &= ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=60" & vbCrLf
        Machine &= ":ATTRSHORT=Machine Name" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine &= ":CODETYPE=FORMAT" & vbCrLf
        Machine &= ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine &= ":LEFT_PLACES=0" & vbCrLf
        Machine &= ":RIGHT_PLACES=0" & vbCrLf
        Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine &= ":ATTRUSED=1" & vbCrLf
        Machine &= ":ATTREND" & vbCrLf

        Machine &= "*-----------------------------------" & vbCrLf
        Machine &= ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=60" & vbCrLf
        Machine &= ":ATTRSHORT=Controller Type" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        Machine &= ":CODETYPE=FORMAT" & vbCrLf
        Machine &= ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine &= ":LEFT_PLACES=0" & vbCrLf
        Machine &= ":RIGHT_PLACES=0" & vbCrLf
        Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine &= ":ATTRUSED=1" & vbCrLf
        Machine &= ":ATTREND" & vbCrLf

        Machine &= "*-----------------------------------" & vbCrLf
        ' The traverse rate block is reproduced unchanged, but unlike the other handler no preview
        ' of it is written here.
        Machine &= ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=10" & vbCrLf
        Machine &= ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine &= ":ATTREND" & vbCrLf
        ' Here the preview follows the version check box instead of FirstLoad: when Checked,
        ' txtMachCode is replaced with a copy of the version block; when not, the preview keeps
        ' what it held before, such as the traverse rate block.
        If chkCAMWorksVersion.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Version" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            Machine &= ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
            ' The preview copy uses the version text as it stands at click time; typing into that
            ' box afterwards does not refresh it, since this handler is wired only to Click.
            txtMachCode.Text = ""
            txtMachCode.Text &= "*-----------------------------------" & vbCrLf
            txtMachCode.Text &= ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
            txtMachCode.Text &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text &= ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text &= ":ATTRINLEN=30" & vbCrLf
            txtMachCode.Text &= ":ATTRSHORT=Version" & vbCrLf
            txtMachCode.Text &= ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbCrLf
            txtMachCode.Text &= ":CODETYPE=FORMAT" & vbCrLf
            txtMachCode.Text &= ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
            txtMachCode.Text &= ":VAR=CAMWORKS VERSION" & vbCrLf
            txtMachCode.Text &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            txtMachCode.Text &= ":LEFT_PLACES=0" & vbCrLf
            txtMachCode.Text &= ":RIGHT_PLACES=0" & vbCrLf
            txtMachCode.Text &= ":ATTRSPACES=YES" & vbCrLf
            txtMachCode.Text &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            txtMachCode.Text &= ":ATTRUSED=1" & vbCrLf
            txtMachCode.Text &= ":ATTREND" & vbCrLf
        End If
        ' The remaining optional blocks match the traverse handler one for one, and none of them
        ' touches the preview.
        If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=VERSION DATE" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Version Date" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
            Machine &= ":VAR=VERSION DATE" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        If chkLibraryVersion.CheckState = CheckState.Checked Then

            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Library Version" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
            Machine &= ":VAR=LIBRARY_VERSION" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        If chkLibrarySubVersion.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=Library Subversion" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbCrLf
            Machine &= ":VAR=LIBRARY_SUBVERSION" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        ' As in the traverse handler, the license number block writes an empty ATTRDEFAULT and
        ' reads nothing from the form.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=System License Number" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        ' Ends the rebuild; Machine is this handler's only output unless the version box was
        ' Checked, in which case txtMachCode was also replaced above.
        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            Machine &= "*-----------------------------------" & vbCrLf
            Machine &= ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine &= ":ATTRSEL=N" & vbCrLf
            Machine &= ":ATTRINLEN=30" & vbCrLf
            Machine &= ":ATTRSHORT=System License Expiration Date" & vbCrLf
            Machine &= ":ATTRDEFAULT=" & vbCrLf
            Machine &= ":CODETYPE=FORMAT" & vbCrLf
            Machine &= ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
    End Sub

End Class
