' Builds attribute-block configuration text from the form's checkboxes, combo boxes and text
' boxes. The license-expiration checkbox handler rebuilds the shared Machine string from scratch
' on every toggle. Each block in that string opens with a dashed separator line and closes with
' :ATTREND, takes defaults from the text boxes, and the optional blocks appear only for boxes
' checked at that moment; the handler also fills or clears the txtMachCode preview. The header
' handlers each replace the whole of txtHeaderCode, so that box shows only the output of the most
' recent checkbox or combo event.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Machine Code"
    ''' <summary>
    ''' Runs on every toggle and discards the previous Machine content. The result therefore
    ''' reflects the other checkboxes and text boxes as they stand at that instant, not as they were
    ''' when they changed. Both branches emit the same block order: machine name, controller type,
    ''' traverse rate, then the optional version, library and license blocks. The checked branch
    ''' adds the expiration block last.
    ''' </summary>
    Private Sub chkLicenseExperationDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLicenseExperationDate.CheckedChanged
        ' Checked is True for both the Checked and Indeterminate CheckState. The inner test
        ' further down needs exactly Checked, so an indeterminate box takes this branch but gets
        ' no expiration block.
        If chkLicenseExperationDate.Checked = True Then
            ' Starting from an empty string makes the rebuild idempotent: toggling twice yields
            ' the same text rather than appended duplicates.
            Machine = ""
            ' This dashed separator starts every block, and :ATTREND ends it; any new block added
            ' here must keep that pair.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
            ' The text box value goes in verbatim with no trimming or escaping. An empty box
            ' yields a bare ":ATTRDEFAULT=" line.
            Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' The word-address before and after values are fixed literals. In the always-present
            ' and optional blocks, only the ATTRDEFAULT lines carry user input.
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
            ' The traverse-rate block is shorter than the others. It is typed DECIMAL and has no
            ' CODETYPE, word-address, places, UNITFLAG or ATTRUSED lines, and txtTraverse is not
            ' checked for a numeric value here.
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=10" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf
            ' Each optional block depends only on its own checkbox, and an unchecked box leaves no
            ' trace. For example, with only chkLibraryVersion and chkSysLicense checked, this
            ' branch yields six blocks: machine, controller, traverse, library version, sys
            ' license, expiration.
            If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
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
                ' The VAR and ATTRSPACES lines appear only in the four version-related blocks. The
                ' VAR values are written exactly as shown; some use a space and others an
                ' underscore, so each spelling must be kept when editing.
                Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If
            ' The version-date block follows the CAMWorks version block in the output whenever
            ' both boxes are checked.
            If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            ' The library version and subversion blocks are emitted in that order after the two
            ' CAMWorks blocks.
            If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            ' The system license block has an empty default and, unlike the version blocks, no VAR
            ' or ATTRSPACES line.
            If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            ' This re-test of the handler's own checkbox is what excludes the Indeterminate state.
            ' When it passes, the expiration block is always the final block in Machine.
            If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
                ' The expiration default is left empty; no text box feeds it.
                Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf

                ' The preview box receives only the expiration block, not the whole Machine
                ' string. Its lines duplicate the block just appended to Machine, so a change to
                ' one copy must be mirrored in the other to keep them identical.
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
            ' The unchecked branch repeats the checked branch's construction without the
            ' expiration block. Because the blocks are duplicated rather than shared, an edit to
            ' any block must be made in both branches.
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
            ' The same optional blocks in the same order as the checked branch, each gated by its
            ' own checkbox.
            If chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            If chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            If chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            If chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            ' The system license block still depends only on chkSysLicense, so it can appear
            ' without the expiration block.
            If chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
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
            ' Only the preview is cleared here. Machine keeps the blocks just rebuilt, minus the
            ' expiration block.
            txtMachCode.Text = ""
        End If
    End Sub

#End Region

#Region "Header Code"
    ''' <summary>
    ''' Each header checkbox handler replaces txtHeaderCode with a single line and no trailing line
    ''' break. Toggling one box erases whatever another handler wrote there.
    ''' </summary>
    Private Sub chkNumLeadingFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNumLeadingFormat.CheckedChanged
        If chkNumLeadingFormat.Checked = True Then
            txtHeaderCode.Text = ":LEADING=TRUE"
        Else
            txtHeaderCode.Text = ":LEADING=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' The same single-line overwrite pattern as the leading-format handler, for the trailing flag.
    ''' </summary>
    Private Sub chkNumTrailingFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNumTrailingFormat.CheckedChanged
        If chkNumTrailingFormat.Checked = True Then
            txtHeaderCode.Text = ":TRAILING=TRUE"
        Else
            txtHeaderCode.Text = ":TRAILING=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' The decimal flag likewise overwrites the header box on each toggle.
    ''' </summary>
    Private Sub chkNumDecimalFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNumDecimalFormat.CheckedChanged
        If chkNumDecimalFormat.Checked = True Then
            txtHeaderCode.Text = ":DECIMAL=TRUE"
        Else
            txtHeaderCode.Text = ":DECIMAL=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' The integer variants write INT_-prefixed keys but otherwise behave like the numeric ones.
    ''' </summary>
    Private Sub chkIntLeadingFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIntLeadingFormat.CheckedChanged
        If chkIntLeadingFormat.Checked = True Then
            txtHeaderCode.Text = ":INT_LEADING=TRUE"
        Else
            txtHeaderCode.Text = ":INT_LEADING=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' A single-line overwrite for the integer trailing flag.
    ''' </summary>
    Private Sub chkIntTrailingFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIntTrailingFormat.CheckedChanged
        If chkIntTrailingFormat.Checked = True Then
            txtHeaderCode.Text = ":INT_TRAILING=TRUE"
        Else
            txtHeaderCode.Text = ":INT_TRAILING=FALSE"
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds all three place settings from the current selections of three combo boxes, not just
    ''' the one that changed. For example, with selections 3, 4 and 2 the box holds
    ''' ":G_LEFT_PLACES=3", ":G_RIGHT_PLACES=4" and ":G_INT_LEFT_PLACES=2" on three lines.
    ''' SelectedItem is Object, and concatenating it with &amp; compiles only because Option Strict
    ''' is Off.
    ''' </summary>
    Private Sub cboLeftPlaces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLeftPlaces.SelectedIndexChanged
        txtHeaderCode.Text = ""
        ' Each line ends with vbCrLf, so the last line also ends with a line break.
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboLeftPlaces.SelectedItem & vbCrLf
        ' A combo with nothing selected returns Nothing, which & treats as an empty string, giving
        ' a line with no value after the equals sign.
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboRightPlaces.SelectedItem & vbCrLf
        ' The integer left-places line is written by both combo handlers, so it refreshes whenever
        ' either of the other two combos changes.
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboIntLeftPlaces.SelectedItem & vbCrLf
    End Sub

    ''' <summary>
    ''' The body is identical to the left-places handler, so either combo produces the same
    ''' three-line output. The two must be kept in step.
    ''' </summary>
    Private Sub cboRightPlaces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRightPlaces.SelectedIndexChanged
        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboLeftPlaces.SelectedItem & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboRightPlaces.SelectedItem & vbCrLf
        ' This handler overwrites any single-line flag a header checkbox wrote before it, and the
        ' checkboxes likewise overwrite these three lines.
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboIntLeftPlaces.SelectedItem & vbCrLf
    End Sub
#End Region
End Class
