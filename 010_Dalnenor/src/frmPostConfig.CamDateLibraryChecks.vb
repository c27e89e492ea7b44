' Keeps the form's shared Machine string, a list of attribute definition blocks, in step with two
' option check boxes: the CAMWorks version date box and the library version box. Checking either
' box only enables its text box. Unchecking it clears and disables the text box, then rebuilds
' Machine from an empty string. The rebuild always writes the machine name, controller type, Z
' home and traverse rate blocks. It then adds each optional block whose own check box is still
' checked, leaving out the block for the box just unchecked. Both handlers also blank txtMachCode,
' so any text shown there has to be produced again from the new Machine.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to chkCAMWorksVersionDate, whether the user clicks it or code sets
    ''' Checked. Checking leaves Machine as it is. Unchecking rebuilds Machine so that it has no
    ''' VERSION DATE block, because that block never appears in this handler's list. The two If
    ''' tests are separate, not an If/Else, so exactly one of them runs for each event.
    ''' </summary>
    Private Sub chkCAMWorksVersionDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCAMWorksVersionDate.CheckedChanged

        ' CheckBox.Checked is also True for a box in the Indeterminate state, so that state
        ' enables the text box the same way a full check does.
        If CType(sender, CheckBox).Checked = True Then
            txtCAMWorksVersionDate.Enabled = True
        End If
        ' The text box is cleared before it is disabled, so a value typed earlier is not kept if
        ' the box is checked again later.
        If CType(sender, CheckBox).Checked = False Then
            txtCAMWorksVersionDate.Text = ""
            txtCAMWorksVersionDate.Enabled = False
            ' Machine is reset to an empty string rather than edited in place. The whole list is
            ' written again in a fixed order, so blocks from earlier rebuilds cannot remain.
            Machine = ""
            ' Each block starts with a dashed separator line and ends with ":ATTREND". Every key
            ' line ends in vbNewLine, so the blocks join into one text of newline-terminated
            ' lines. This machine name block is 16 lines long, counting its separator.
            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=MACHINE NAME" + vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=60" + vbNewLine
            Machine = Machine & ":ATTRSHORT=Machine Name" + vbNewLine
            ' The default is read from the text box at the moment of the event. An empty box
            ' writes a bare ":ATTRDEFAULT=" line, and later edits to the box are not picked up
            ' until Machine is rebuilt again.
            Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" + vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
            Machine = Machine & ":ATTRUSED=1" + vbNewLine
            Machine = Machine & ":ATTREND" + vbNewLine


            ' The controller block has the same 16-line layout as the machine name block. Its
            ' default comes from txtController, and its before-address text is "|(|CONTROLLER=".
            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" + vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=60" + vbNewLine
            Machine = Machine & ":ATTRSHORT=Controller Type" + vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" + vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
            Machine = Machine & ":ATTRUSED=1" + vbNewLine
            Machine = Machine & ":ATTREND" + vbNewLine
            ' The Z home block is shorter, 9 lines with its separator. It is a DECIMAL descriptor
            ' with an input length of 3. It has no CODETYPE, word-address, places or unit lines,
            ' so it ends right after its default.
            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=DECIMAL" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=3" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
            ' The traverse rate block uses the same short 9-line layout as Z home, with an input
            ' length of 10. That brings the always-written part of Machine to 16+16+9+9 = 50
            ' lines.
            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" + vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
            Machine = Machine & ":ATTRVTYPE=DECIMAL" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=10" + vbNewLine
            Machine = Machine & ":ATTRSHORT=Traverse Rate" + vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
            Machine = Machine & ":ATTREND" + vbNewLine
            ' The optional blocks test CheckState = Checked, not Checked, so a box in the
            ' Indeterminate state is treated as off here. Their order is fixed: CAMWorks version,
            ' then library version, subversion, system license and expiration date.
            If chkCAMWorksVersion.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=Version" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                ' Unlike the four fixed blocks, this block also carries a ":VAR=" line between the
                ' before and after word-address lines, and it adds ":ATTRSPACES=YES".
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbNewLine
                Machine = Machine & ":VAR=CAMWORKS VERSION" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":ATTRSPACES=YES" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' txtMachCode is emptied partway through the rebuild. It does not read or change
            ' Machine, so this position does not affect the text being built.
            txtMachCode.Text = ""
            ' The library version block is included here when its box is checked. This is the
            ' block that the other handler leaves out.
            If chkLibraryVersion.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=LIBRARY VERSION" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=Library Version" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" & txtLibraryVersion.Text & vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|VERSION=" & vbNewLine
                Machine = Machine & ":VAR=LIBRARY_VERSION" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":ATTRSPACES=YES" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' The subversion block takes its default from txtLibrarySubVersion and has the same
            ' 18-line format as the other version blocks, including VAR and ATTRSPACES.
            If chkLibrarySubVersion.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=Library Subversion" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbNewLine
                Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":ATTRSPACES=YES" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' The system license block always writes an empty default. No text box feeds it, so
            ' only the before-address text names what is printed.
            If chkSysLicense.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=SYS LICENSE" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=System License Number" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" + vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' The expiration date block is like the license block: its default is always empty and
            ' it has no VAR or ATTRSPACES line.
            If chkLicenseExperationDate.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=System License Expiration Date" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" + vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If


        End If
    End Sub

    ''' <summary>
    ''' This is the library version counterpart of the handler above. Checking only enables
    ''' txtLibraryVersion. Unchecking clears and disables it and rebuilds Machine without a LIBRARY
    ''' VERSION block. Unlike the other handler, this rebuild can include the VERSION DATE block.
    ''' </summary>
    Private Sub chkLibraryVersion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLibraryVersion.CheckedChanged

        ' As above, an Indeterminate check box also counts as True here and enables the text box.
        If CType(sender, CheckBox).Checked = True Then
            txtLibraryVersion.Enabled = True
        End If
        ' The cleared library version text is not used in this rebuild, because the LIBRARY
        ' VERSION block is left out of it.
        If CType(sender, CheckBox).Checked = False Then
            txtLibraryVersion.Text = ""
            txtLibraryVersion.Enabled = False
            ' Here is a worked case. Suppose only chkCAMWorksVersion is checked when this box is
            ' unchecked. Machine then holds five blocks: the 50 fixed lines plus the 18-line
            ' CAMWorks version block, 68 lines in all.
            Machine = ""
            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=MACHINE NAME" + vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=60" + vbNewLine
            Machine = Machine & ":ATTRSHORT=Machine Name" + vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" + vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
            Machine = Machine & ":ATTRUSED=1" + vbNewLine
            Machine = Machine & ":ATTREND" + vbNewLine


            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=CONTROLLER_TYPE" + vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
            Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=60" + vbNewLine
            Machine = Machine & ":ATTRSHORT=Controller Type" + vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtController.Text & vbNewLine
            Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|CONTROLLER=" + vbNewLine
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" + vbNewLine
            Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
            Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
            Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
            Machine = Machine & ":ATTRUSED=1" + vbNewLine
            Machine = Machine & ":ATTREND" + vbNewLine
            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbNewLine
            Machine = Machine & ":ATTRVTYPE=DECIMAL" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=3" & vbNewLine
            Machine = Machine & ":ATTRSHORT=Z Home" & vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtMillHome.Text & vbNewLine
            Machine = Machine & ":ATTREND" & vbNewLine
            Machine = Machine & "*-----------------------------------" + vbNewLine
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" + vbNewLine
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
            Machine = Machine & ":ATTRVTYPE=DECIMAL" + vbNewLine
            Machine = Machine & ":ATTRSEL=N" + vbNewLine
            Machine = Machine & ":ATTRINLEN=10" + vbNewLine
            Machine = Machine & ":ATTRSHORT=Traverse Rate" + vbNewLine
            Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbNewLine
            Machine = Machine & ":ATTREND" + vbNewLine
            ' The CAMWorks version block matches the other handler's block line for line. Its VAR
            ' name contains a space, while the library VAR names use underscores.
            If chkCAMWorksVersion.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=Version" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersion.Text & vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbNewLine
                Machine = Machine & ":VAR=CAMWORKS VERSION" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":ATTRSPACES=YES" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' The VERSION DATE block appears only in this handler. It is added when
            ' chkCAMWorksVersionDate is checked and takes its default from txtCAMWorksVersionDate,
            ' so the date text typed earlier ends up in Machine here.
            If chkCAMWorksVersionDate.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=VERSION DATE" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=Version Date" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" & txtCAMWorksVersionDate.Text & vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbNewLine
                Machine = Machine & ":VAR=VERSION DATE" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":ATTRSPACES=YES" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' As in the other handler, txtMachCode is blanked while Machine is being rebuilt.
            txtMachCode.Text = ""

            ' The block order here is CAMWorks version, version date, subversion, license and
            ' expiration date. It differs from the other handler, where library version comes
            ' after CAMWorks version and there is no date block.
            If chkLibrarySubVersion.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=LIBRARY SUBVERSION" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=Library Subversion" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" & txtLibrarySubVersion.Text & vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|LIBRARY|SUBVERSION=" & vbNewLine
                Machine = Machine & ":VAR=LIBRARY_SUBVERSION" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":ATTRSPACES=YES" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' The license block is written the same way in both handlers and always has an empty
            ' default.
            If chkSysLicense.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=SYS LICENSE" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=System License Number" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" + vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|NUMBER=" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If
            ' The expiration date block closes this rebuild. After the handler ends, Machine keeps
            ' this text until another rebuild replaces it.
            If chkLicenseExperationDate.CheckState = CheckState.Checked Then
                Machine = Machine & "*-----------------------------------" + vbNewLine
                Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" + vbNewLine
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" + vbNewLine
                Machine = Machine & ":ATTRVTYPE=CHARACTER" + vbNewLine
                Machine = Machine & ":ATTRSEL=N" + vbNewLine
                Machine = Machine & ":ATTRINLEN=30" + vbNewLine
                Machine = Machine & ":ATTRSHORT=System License Expiration Date" + vbNewLine
                Machine = Machine & ":ATTRDEFAULT=" + vbNewLine
                Machine = Machine & ":CODETYPE=FORMAT" + vbNewLine
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|SYSTEM|LICENSE|EXPIRATION|DATE=" & vbNewLine
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbNewLine
                Machine = Machine & ":LEFT_PLACES=0" + vbNewLine
                Machine = Machine & ":RIGHT_PLACES=0" + vbNewLine
                Machine = Machine & ":UNITFLAG=NON_CONVERT" + vbNewLine
                Machine = Machine & ":ATTRUSED=1" + vbNewLine
                Machine = Machine & ":ATTREND" + vbNewLine
            End If


        End If
    End Sub


End Class
