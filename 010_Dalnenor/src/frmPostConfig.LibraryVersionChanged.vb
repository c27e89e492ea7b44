' Rebuilds a text description of machine attributes from the form's controls whenever one of two
' inputs is edited or clicked. Each handler clears the Machine string and then appends blocks of
' colon-prefixed key=value lines; each block opens with a dashed separator and closes with
' :ATTREND. Four blocks are written every time. Six more follow in a fixed order, each only when
' its checkbox is checked, and each takes its default from the matching text box. Both handlers
' build the same Machine text and differ only in which single block, if any, they also copy into
' txtMachCode.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles every change to the text of txtLibraryVersion, so Machine is rebuilt from scratch on
    ''' each change and reflects the current control values instead of accumulating. It also
    ''' rewrites txtMachCode, but only when chkLibraryVersion is checked; otherwise txtMachCode
    ''' keeps whatever it held before.
    ''' </summary>
    Private Sub txtLibraryVersion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLibraryVersion.TextChanged
        ' Clearing first keeps the rebuild repeatable: without it, each text change would append a
        ' full second copy of every block onto the previous text.
        Machine = ""

        ' Every block in both handlers starts with this dashed separator and ends with :ATTREND.
        ' Each key sits on its own line ending in vbCrLf, so the result is a CRLF-delimited
        ' sequence of blocks, and it always ends with a line break.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The default is the raw text box content, inserted without trimming, quoting or checks.
        ' An empty box gives a bare :ATTRDEFAULT= line, and any line breaks in the text are
        ' carried into the block as extra lines.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' Same sixteen-line layout as the machine-name block, with its default taken from
        ' txtController and its own word-address prefix.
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

        ' The two numeric blocks are marked DECIMAL and are shorter, nine lines each, with no
        ' CODETYPE, word-address, place or unit keys. With every checkbox cleared, Machine ends
        ' after the traverse block at 16 + 16 + 9 + 9 = 50 lines.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        ' ATTRINLEN here is 3, but the text box content is copied at whatever length it has; it is
        ' neither checked against that length nor parsed as a number.
        Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf


        ' The traverse default comes straight from txtTraverse, as typed, under the same rules as
        ' the Z home value above.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf


        ' The six optional blocks follow in a fixed order, each gated only by its own checkbox.
        ' Only CheckState.Checked is tested, so an Indeterminate checkbox counts as unchecked.
        ' Each of the four version blocks adds 18 lines, so with all six checked Machine reaches
        ' 50 + 4 × 18 + 2 × 16 = 154 lines.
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
            ' The four version blocks carry a VAR key and ATTRSPACES=YES, which the fixed blocks
            ' and the license blocks do not. The VAR value is written exactly as given here with a
            ' space, while the two library blocks spell theirs with underscores.
            Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
        End If

        ' Same eighteen-line layout as the version block above, with its default taken from
        ' txtCAMWorksVersionDate.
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
        ' The library version block is appended to Machine here and then written a second time, on
        ' its own, into txtMachCode below.
        If chkLibraryVersion.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=30" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Library Version" & vbCrLf
            ' The text of the very box whose change fired this handler, so the block always
            ' carries the value just typed.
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

            ' txtMachCode is cleared and then receives only the LIBRARY VERSION block, key for key
            ' the same as the one just appended to Machine. Each line reassigns the whole Text
            ' property, so the box grows one line at a time. When the checkbox is unchecked, this
            ' step is skipped and the box may still show a block from an earlier run.
            txtMachCode.Text = ""
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY VERSION" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Version" & vbCrLf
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
        ' The subversion default is read from txtLibrarySubVersion. This handler puts it only into
        ' Machine; only the Click handler below mirrors it into txtMachCode.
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
        ' Neither license block is fed by any text box: ATTRDEFAULT is always written empty. Both
        ' lack the VAR and ATTRSPACES keys, so each is 16 lines.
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
        ' Gated by chkLicenseExperationDate. The block it writes is named SYS EXPIRATION DATE and
        ' has a four-part word-address prefix.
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
            ' This is the last block in the fixed order, so when the checkbox is checked Machine
            ' ends with this :ATTREND line and its vbCrLf.
            Machine = Machine & ":ATTREND" & vbCrLf


        End If

    End Sub

    ''' <summary>
    ''' Fires on a click in txtLibrarySubVersion rather than on a text change. It builds the same
    ''' Machine text as the handler above, and differs only in mirroring the LIBRARY SUBVERSION
    ''' block into txtMachCode instead of the LIBRARY VERSION block.
    ''' </summary>
    Private Sub txtLibrarySubVersion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLibrarySubVersion.Click
        ' Reset for the same reason as in the text-change handler: every run rebuilds Machine from
        ' an empty string.
        Machine = ""


        ' These blocks repeat the ones in the handler above literally. A change to any key, value
        ' or order must be made in both handlers, or the Machine text will depend on which event
        ' ran last.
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



        ' The two DECIMAL blocks again take their defaults unchecked from txtMillHome and
        ' txtTraverse.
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

        ' The optional blocks use the same checkboxes and the same order as in the text-change
        ' handler.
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
        ' In this handler the library version block goes only into Machine; txtMachCode is not
        ' touched here, whatever the state of chkLibraryVersion.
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
        ' When this checkbox is checked, the subversion block is appended to Machine and then also
        ' copied alone into txtMachCode.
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
            ' txtMachCode is cleared only after the block is in Machine, then rebuilt line by line
            ' with just the subversion block. After this handler the box shows the subversion
            ' block, and after the text-change handler it shows the library version block. With
            ' both checkboxes checked, it shows whichever handler ran last.
            txtMachCode.Text = ""
            txtMachCode.Text = txtMachCode.Text & "*-----------------------------------" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
            txtMachCode.Text = txtMachCode.Text & ":ATTRSHORT=Library Subversion" & vbCrLf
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

        ' The license number block is the same as in the handler above, with an empty default and
        ' 16 lines.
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
        ' The expiration date block closes the sequence here too, so both handlers end Machine
        ' identically for the same control states.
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
