' Rebuilds the form's Machine text whenever the system-license checkbox changes. The text is a
' list of attribute blocks, each opened by a dashed separator line and closed by :ATTREND, with
' every line ending in CR-LF. Machine name, controller type and traverse rate blocks are always
' written, with defaults copied from their text boxes, followed by up to four version blocks, each
' gated by its own checkbox. When the license box is ticked, a system-license block is added to
' Machine and a lone copy of it replaces the contents of txtMachCode; when it is unticked,
' txtMachCode is emptied. An expiration-date block, gated by its own checkbox, is appended last on
' either path.
Partial Public Class frmPostConfig
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Runs on every change of chkSysLicense, whether the change comes from a click or from code
  ''' setting Checked. It reads the other option checkboxes and text boxes only at that moment, so
  ''' later edits to them do not reach Machine through this method. Both branches discard the
  ''' previous Machine text and rebuild it in the same block order: machine name, controller,
  ''' traverse rate, the four optional version blocks, then license data.
  ''' </summary>
  Private Sub chkSysLicense_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSysLicense.CheckedChanged
    ' Checked is True for both the Checked and Indeterminate states, so an Indeterminate box also
    ' takes this branch. The inner license test further down looks at CheckState and admits only
    ' the fully Checked state.
    If chkSysLicense.Checked = True Then
      ' Reset before appending, so toggling the box repeatedly does not stack duplicate copies of
      ' every block onto the old text.
      Machine = ""
      ' Each block opens with this dashed separator and closes with :ATTREND. With no optional
      ' boxes ticked and chkSysLicense checked, Machine gets 16 + 16 + 9 + 16 = 57 lines: machine
      ' name, controller, traverse rate and license.
      Machine = Machine & "*-----------------------------------" & vbCrLf
      Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
      Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
      Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
      Machine = Machine & ":ATTRSEL=N" & vbCrLf
      Machine = Machine & ":ATTRINLEN=60" & vbCrLf
      Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
      ' The text box content is appended verbatim with no trimming or escaping. An empty box
      ' yields a bare ':ATTRDEFAULT=' line, and text containing line breaks would spill onto extra
      ' lines and split the block's key=value layout. The length declared by ATTRINLEN (60 here)
      ' is not enforced by this code.
      Machine = Machine & ":ATTRDEFAULT=" & Me.txtMachineName.Text & vbCrLf
      Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
      ' BEF and AFT hold pipe-separated tokens. This block's pair is |(|MACHINE= and |), and each
      ' later block with word-address lines follows the same shape with its own keyword tokens.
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
      Machine = Machine & ":ATTRDEFAULT=" & Me.txtController.Text & vbCrLf
      Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
      Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
      Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
      Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
      Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
      Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
      Machine = Machine & ":ATTRUSED=1" & vbCrLf
      Machine = Machine & ":ATTREND" & vbCrLf
      ' The traverse-rate block is shorter than the others at 9 lines. It declares a DECIMAL value
      ' of length 10 and has no CODETYPE, word-address, place-count, unit or ATTRUSED lines, going
      ' straight from its default to :ATTREND.
      Machine = Machine & "*-----------------------------------" & vbCrLf
      Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
      Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
      Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
      Machine = Machine & ":ATTRSEL=N" & vbCrLf
      Machine = Machine & ":ATTRINLEN=10" & vbCrLf
      Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
      ' The text is copied as typed, and nothing here checks that it parses as a decimal, so an
      ' entry such as 'fast' is written unchanged.
      Machine = Machine & ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbCrLf
      Machine = Machine & ":ATTREND" & vbCrLf
      ' Each optional block is appended only when its own checkbox is fully Checked; Indeterminate
      ' counts as off. The four tests are independent, so any subset may appear, always in this
      ' fixed order: CAMWorks version, version date, library version, library subversion.
      If chkCAMWorksVersion.CheckState = CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersion.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        ' Unlike the fixed blocks, the optional version blocks also carry a :VAR line and
        ' :ATTRSPACES=YES, making each of them 18 lines long instead of 16.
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
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersionDate.Text & vbCrLf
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
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibraryVersion.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbCrLf
        ' This VAR value is spelled with an underscore while the attribute name uses a space.
        ' Anything matching on it must use this exact spelling, and the same holds for the
        ' subversion block.
        Machine = Machine & ":VAR=LIBRARY_VERSION" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf
      End If
      If chkLibrarySubVersion.CheckState = CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibrarySubVersion.Text & vbCrLf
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
      ' This test fails inside this branch only when the box is Indeterminate. In that case
      ' neither the license block nor the txtMachCode reset below happens, and txtMachCode keeps
      ' whatever it held.
      If chkSysLicense.CheckState = CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
        ' The license number has no default, so the value line is left empty, unlike the machine
        ' and version blocks, which take theirs from text boxes.
        Machine = Machine & ":ATTRDEFAULT=" & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' txtMachCode is cleared and then given a copy of only the 16-line license block, not the
        ' whole Machine text. The two copies are written separately, so a change to one must be
        ' repeated in the other to keep them identical.
        Me.txtMachCode.Text = ""
        ' Each append reassigns the TextBox's Text property, so the control is updated once per
        ' line; the finished text matches the license block just appended to Machine.
        Me.txtMachCode.Text = Me.txtMachCode.Text & "*-----------------------------------" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRNAME=SYS LICENSE" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRSEL=N" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRINLEN=30" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRSHORT=System License Number" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRDEFAULT=" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":CODETYPE=FORMAT" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":LEFT_PLACES=0" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":RIGHT_PLACES=0" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTRUSED=1" & vbCrLf
        Me.txtMachCode.Text = Me.txtMachCode.Text & ":ATTREND" & vbCrLf
      End If
      ' The expiration-date block is placed after the license block, and its default is also left
      ' empty. It is tested independently of chkSysLicense's CheckState, so it can appear even
      ' when the license block was skipped.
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

    Else
      ' On the unchecked path, the same machine, controller, traverse and optional version blocks
      ' are rebuilt as above, but the system-license block is never added.
      Machine = ""

      Machine = Machine & "*-----------------------------------" & vbCrLf
      Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
      Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
      Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
      Machine = Machine & ":ATTRSEL=N" & vbCrLf
      Machine = Machine & ":ATTRINLEN=60" & vbCrLf
      Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
      ' As in the checked branch, box text goes in verbatim. These shared blocks are written
      ' twice, so a change must be made in both branches, or Machine will differ by license state
      ' beyond the license block itself.
      Machine = Machine & ":ATTRDEFAULT=" & Me.txtMachineName.Text & vbCrLf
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
      Machine = Machine & ":ATTRDEFAULT=" & Me.txtController.Text & vbCrLf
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
      Machine = Machine & ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbCrLf
      Machine = Machine & ":ATTREND" & vbCrLf
      ' These are the same four independent optional blocks, in the same order and with the same
      ' content as in the checked branch.
      If chkCAMWorksVersion.CheckState = CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersion.Text & vbCrLf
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
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersionDate.Text & vbCrLf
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
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibraryVersion.Text & vbCrLf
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
      If chkLibrarySubVersion.CheckState = CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Library Subversion" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=" & Me.txtLibrarySubVersion.Text & vbCrLf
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
      ' With the license box off, txtMachCode is emptied outright instead of holding the license
      ' block, so after unchecking it contains an empty string.
      Me.txtMachCode.Text = ""

      ' The expiration block can still be added here even though no license block was, so Machine
      ' may end with expiration data and no license number. For example, with the license box off,
      ' expiration on and no version boxes, Machine has 16 + 16 + 9 + 16 = 57 lines, and its last
      ' block is SYS EXPIRATION DATE.
      If chkLicenseExperationDate.CheckState = CheckState.Checked Then
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=30" & vbCrLf
        Machine = Machine & ":ATTRSHORT=System License Expiration Date" & vbCrLf
        ' The default is left empty here too; no text box feeds the expiration date.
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

End Class
