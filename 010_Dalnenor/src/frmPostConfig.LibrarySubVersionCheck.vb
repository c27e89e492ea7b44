' Handles toggling of the library sub-version check box. Checking it only enables the sub-version
' text box. Unchecking it clears and disables that box, then rebuilds the Machine string from
' scratch as a sequence of attribute blocks. Four blocks are always written, in the order machine
' name, controller type, Z home and traverse rate. Up to five more follow in a fixed order, each
' only if its own check box is checked. Defaults come from the form's text boxes at that moment,
' so later edits to those boxes are not reflected until the string is rebuilt.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The sender is cast to CheckBox and its Checked state is tested twice rather than with Else.
    ''' Both tests read the same value, so exactly one branch runs per event.
    ''' </summary>
    Private Sub chkLibrarySubVersion_CheckedChanged(sender As Object, e As EventArgs) Handles chkLibrarySubVersion.CheckedChanged
        If DirectCast(sender, CheckBox).Checked Then
            ' Checking leaves Machine untouched, so whatever the last rebuild produced stays in
            ' place.
            Me.txtLibrarySubVersion.Enabled = True
        End If
        If Not DirectCast(sender, CheckBox).Checked Then
            Me.txtLibrarySubVersion.Text = ""
            Me.txtLibrarySubVersion.Enabled = False
            ' Resetting Machine to empty before appending means each uncheck replaces the previous
            ' contents. For example, toggling the box off, on and off again yields one copy of the
            ' blocks, not two.
            Machine = ""
            ' Every block opens with this dashed separator line and closes with :ATTREND. Each
            ' line ends in vbNewLine, so the next separator always starts on a fresh line.
            Machine += "*-----------------------------------" & vbNewLine
            Machine += ":ATTRNAME=MACHINE NAME" & vbNewLine
            Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine += ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine += ":ATTRSEL=N" & vbNewLine
            Machine += ":ATTRINLEN=60" & vbNewLine
            Machine += ":ATTRSHORT=Machine Name" & vbNewLine
            ' The default is copied verbatim from the text box. An empty box produces a bare
            ' ":ATTRDEFAULT=" line with nothing after the equals sign.
            Machine += ":ATTRDEFAULT=" & Me.txtMachineName.Text & vbNewLine
            Machine += ":CODETYPE=FORMAT" & vbNewLine
            ' The before and after word addresses are paired strings placed around this
            ' attribute's value. The same "|(|...=" and "|)" pattern repeats in every FORMAT block
            ' below, with only the inner tokens changing.
            Machine += ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbNewLine
            Machine += ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine += ":LEFT_PLACES=0" & vbNewLine
            Machine += ":RIGHT_PLACES=0" & vbNewLine
            Machine += ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine += ":ATTRUSED=1" & vbNewLine
            Machine += ":ATTREND" & vbNewLine
            Machine += "*-----------------------------------" & vbNewLine
            Machine += ":ATTRNAME=CONTROLLER_TYPE" & vbNewLine
            Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine += ":ATTRVTYPE=CHARACTER" & vbNewLine
            Machine += ":ATTRSEL=N" & vbNewLine
            Machine += ":ATTRINLEN=60" & vbNewLine
            Machine += ":ATTRSHORT=Controller Type" & vbNewLine
            ' The controller block mirrors the machine name block line for line, differing only in
            ' name, short label, default source and inner word-address token.
            Machine += ":ATTRDEFAULT=" & Me.txtController.Text & vbNewLine
            Machine += ":CODETYPE=FORMAT" & vbNewLine
            Machine += ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbNewLine
            Machine += ":WORD_ADDRESS_AFT=|)" & vbNewLine
            Machine += ":LEFT_PLACES=0" & vbNewLine
            Machine += ":RIGHT_PLACES=0" & vbNewLine
            Machine += ":UNITFLAG=NON_CONVERT" & vbNewLine
            Machine += ":ATTRUSED=1" & vbNewLine
            Machine += ":ATTREND" & vbNewLine
            Machine += "*-----------------------------------" & vbNewLine
            ' The Z home and traverse rate blocks are DECIMAL and shorter. They end right after
            ' ATTRDEFAULT, with no CODETYPE, word address, place or unit lines. Their input
            ' lengths are 3 and 10, against 60 for the character blocks.
            Machine += ":ATTRNAME=MILL Z HOME" & vbNewLine
            Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine += ":ATTRVTYPE=DECIMAL" & vbNewLine
            Machine += ":ATTRSEL=N" & vbNewLine
            Machine += ":ATTRINLEN=3" & vbNewLine
            Machine += ":ATTRSHORT=Z Home" & vbNewLine
            Machine += ":ATTRDEFAULT=" & Me.txtMillHome.Text & vbNewLine
            Machine += ":ATTREND" & vbNewLine
            Machine += "*-----------------------------------" & vbNewLine
            Machine += ":ATTRNAME=TRAVERSE RATE" & vbNewLine
            Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine += ":ATTRVTYPE=DECIMAL" & vbNewLine
            Machine += ":ATTRSEL=N" & vbNewLine
            Machine += ":ATTRINLEN=10" & vbNewLine
            Machine += ":ATTRSHORT=Traverse Rate" & vbNewLine
            Machine += ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbNewLine
            Machine += ":ATTREND" & vbNewLine
            ' Optional blocks test CheckState = Checked, so an Indeterminate box counts as
            ' unchecked. Output order follows the order of these If statements, not the order in
            ' which the user ticked the boxes.
            If Me.chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
                Machine += "*-----------------------------------" & vbNewLine
                Machine += ":ATTRNAME=CAMWORKS VERSION" & vbNewLine
                Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
                Machine += ":ATTRVTYPE=CHARACTER" & vbNewLine
                Machine += ":ATTRSEL=N" & vbNewLine
                Machine += ":ATTRINLEN=30" & vbNewLine
                Machine += ":ATTRSHORT=Version" & vbNewLine
                Machine += ":ATTRDEFAULT=" & Me.txtCAMWorksVersion.Text & vbNewLine
                Machine += ":CODETYPE=FORMAT" & vbNewLine
                Machine += ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbNewLine
                ' The three version blocks add :VAR and :ATTRSPACES=YES lines, which the fixed
                ' blocks and the license blocks do not have.
                Machine += ":VAR=CAMWORKS VERSION" & vbNewLine
                Machine += ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine += ":LEFT_PLACES=0" & vbNewLine
                Machine += ":RIGHT_PLACES=0" & vbNewLine
                Machine += ":ATTRSPACES=YES" & vbNewLine
                Machine += ":UNITFLAG=NON_CONVERT" & vbNewLine
                Machine += ":ATTRUSED=1" & vbNewLine
                Machine += ":ATTREND" & vbNewLine
            End If
            If Me.chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked Then
                Machine += "*-----------------------------------" & vbNewLine
                Machine += ":ATTRNAME=VERSION DATE" & vbNewLine
                Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
                Machine += ":ATTRVTYPE=CHARACTER" & vbNewLine
                Machine += ":ATTRSEL=N" & vbNewLine
                Machine += ":ATTRINLEN=30" & vbNewLine
                Machine += ":ATTRSHORT=Version Date" & vbNewLine
                ' The version date default is taken from its own text box, independent of whether
                ' the CAMWorks version block was written.
                Machine += ":ATTRDEFAULT=" & Me.txtCAMWorksVersionDate.Text & vbNewLine
                Machine += ":CODETYPE=FORMAT" & vbNewLine
                Machine += ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbNewLine
                Machine += ":VAR=VERSION DATE" & vbNewLine
                Machine += ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine += ":LEFT_PLACES=0" & vbNewLine
                Machine += ":RIGHT_PLACES=0" & vbNewLine
                Machine += ":ATTRSPACES=YES" & vbNewLine
                Machine += ":UNITFLAG=NON_CONVERT" & vbNewLine
                Machine += ":ATTRUSED=1" & vbNewLine
                Machine += ":ATTREND" & vbNewLine
            End If
            If Me.chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked Then
                Machine += "*-----------------------------------" & vbNewLine
                Machine += ":ATTRNAME=LIBRARY VERSION" & vbNewLine
                Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
                Machine += ":ATTRVTYPE=CHARACTER" & vbNewLine
                Machine += ":ATTRSEL=N" & vbNewLine
                Machine += ":ATTRINLEN=30" & vbNewLine
                Machine += ":ATTRSHORT=Library Version" & vbNewLine
                Machine += ":ATTRDEFAULT=" & Me.txtLibraryVersion.Text & vbNewLine
                Machine += ":CODETYPE=FORMAT" & vbNewLine
                Machine += ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbNewLine
                ' This VAR value is written with an underscore. The other two version blocks reuse
                ' their ATTRNAME text with a space.
                Machine += ":VAR=LIBRARY_VERSION" & vbNewLine
                Machine += ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine += ":LEFT_PLACES=0" & vbNewLine
                Machine += ":RIGHT_PLACES=0" & vbNewLine
                Machine += ":ATTRSPACES=YES" & vbNewLine
                Machine += ":UNITFLAG=NON_CONVERT" & vbNewLine
                Machine += ":ATTRUSED=1" & vbNewLine
                Machine += ":ATTREND" & vbNewLine
            End If
            ' The machine code box is cleared regardless of which check boxes are set. It sits
            ' between the block appends but does not change Machine.
            Me.txtMachCode.Text = ""
            If Me.chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked Then
                Machine += "*-----------------------------------" & vbNewLine
                Machine += ":ATTRNAME=SYS LICENSE" & vbNewLine
                Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
                Machine += ":ATTRVTYPE=CHARACTER" & vbNewLine
                Machine += ":ATTRSEL=N" & vbNewLine
                Machine += ":ATTRINLEN=30" & vbNewLine
                Machine += ":ATTRSHORT=System License Number" & vbNewLine
                ' The license number default is left empty rather than read from a text box,
                ' unlike the earlier blocks.
                Machine += ":ATTRDEFAULT=" & vbNewLine
                Machine += ":CODETYPE=FORMAT" & vbNewLine
                Machine += ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbNewLine
                Machine += ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine += ":LEFT_PLACES=0" & vbNewLine
                Machine += ":RIGHT_PLACES=0" & vbNewLine
                Machine += ":UNITFLAG=NON_CONVERT" & vbNewLine
                Machine += ":ATTRUSED=1" & vbNewLine
                Machine += ":ATTREND" & vbNewLine
            End If
            If Me.chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
                Machine += "*-----------------------------------" & vbNewLine
                Machine += ":ATTRNAME=SYS EXPIRATION DATE" & vbNewLine
                Machine += ":ATTRTYPE=DESCRIPTOR" & vbNewLine
                Machine += ":ATTRVTYPE=CHARACTER" & vbNewLine
                Machine += ":ATTRSEL=N" & vbNewLine
                Machine += ":ATTRINLEN=30" & vbNewLine
                Machine += ":ATTRSHORT=System License Expiration Date" & vbNewLine
                ' This block is the last one appended, so when it is included Machine ends with
                ' ":ATTREND" and a newline, with no trailing separator.
                Machine += ":ATTRDEFAULT=" & vbNewLine
                Machine += ":CODETYPE=FORMAT" & vbNewLine
                Machine += ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbNewLine
                Machine += ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine += ":LEFT_PLACES=0" & vbNewLine
                Machine += ":RIGHT_PLACES=0" & vbNewLine
                Machine += ":UNITFLAG=NON_CONVERT" & vbNewLine
                Machine += ":ATTRUSED=1" & vbNewLine
                Machine += ":ATTREND" & vbNewLine
            End If
        End If
    End Sub
End Class
