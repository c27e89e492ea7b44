' Builds a text description of machine attributes as a run of records, each opened by a dashed
' separator line and closed by ":ATTREND", with one "key=value" line per setting ending in CR+LF.
' Two event handlers each clear the form-level Machine string and rebuild it in the same fixed
' order: machine name, controller type, traverse rate, then up to six optional records chosen by
' check boxes. The current text of the name, controller, traverse and version boxes becomes the
' default value of the matching record. Each handler also puts a single record into txtMachCode:
' the machine-name record on a text change, the controller record on a click.
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires on every change to txtMachineName, so Machine is rebuilt in full each time; typing
    ''' "VF2" runs it three times and leaves ":ATTRDEFAULT=VF2" in the first record. The other boxes
    ''' and check boxes are read as they stand at that moment.
    ''' </summary>
    Private Sub txtMachineName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMachineName.TextChanged
        ' Clearing first stops records piling up across events; without it each keystroke would
        ' append another full copy of every record.
        Machine = ""
        ' Each record starts with this dashed line and ends with ":ATTREND"; a new record should
        ' keep the same frame and the same key order.
        Machine &= "*-----------------------------------" & vbCrLf
        Machine &= ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=60" & vbCrLf
        Machine &= ":ATTRSHORT=Machine Name" & vbCrLf
        ' The box text goes in unchanged, with no trimming or escaping; an empty box yields a bare
        ' ":ATTRDEFAULT=" line, and a line break in the text would end up inside the record.
        Machine &= ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine &= ":CODETYPE=FORMAT" & vbCrLf
        ' The before and after word-address values are pipe-separated literals, here "|(|MACHINE="
        ' and "|)"; the controller record uses the same shape with CONTROLLER=.
        Machine &= ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine &= ":LEFT_PLACES=0" & vbCrLf
        Machine &= ":RIGHT_PLACES=0" & vbCrLf
        Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine &= ":ATTRUSED=1" & vbCrLf
        Machine &= ":ATTREND" & vbCrLf
        ' Assigned at this point, so txtMachCode shows only the machine-name record; the records
        ' appended below go into Machine alone and this handler does not copy them to the box.
        txtMachCode.Text = Machine

        ' The controller record has the same keys and lengths as the machine-name record and
        ' defaults to the current txtController text; the click handler writes this exact block
        ' into txtMachCode as well, so edits here must be copied there.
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

        ' Traverse rate is the only record with a DECIMAL value type and a 10-character input
        ' length, and it ends straight after its default with no CODETYPE, word-address, places or
        ' unit lines. The txtTraverse text is copied as is, with no check that it is a number.
        Machine &= "*-----------------------------------" & vbCrLf
        Machine &= ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=10" & vbCrLf
        Machine &= ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine &= ":ATTREND" & vbCrLf

        ' Optional records follow in a fixed order, each added only when its check box is exactly
        ' Checked, so an Indeterminate box counts as unchecked. With all six unchecked, Machine
        ' ends after the traverse rate record; with all six checked, it holds nine records.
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
            ' The VAR line and ATTRSPACES=YES appear in the four version records but not in the
            ' two license records; VAR values are written as they stand, with a space here and an
            ' underscore in the library records.
            Machine &= ":VAR=CAMWORKS VERSION" & vbCrLf
            Machine &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine &= ":LEFT_PLACES=0" & vbCrLf
            Machine &= ":RIGHT_PLACES=0" & vbCrLf
            Machine &= ":ATTRSPACES=YES" & vbCrLf
            Machine &= ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine &= ":ATTRUSED=1" & vbCrLf
            Machine &= ":ATTREND" & vbCrLf
        End If
        ' The version date record mirrors the version record and takes its default from
        ' txtCAMWorksVersionDate.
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
        ' The library version and subversion records share one layout and differ only in names,
        ' word-address tokens, VAR value and source text box.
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
        ' The two license records have no text box behind them: ATTRDEFAULT is written empty and
        ' no VAR line is added, so only the check box decides whether they appear.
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
        ' Gated by chkLicenseExperationDate; like the license-number record, it carries an empty
        ' default and a 30-character input length.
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
    ''' Runs on a mouse click in txtController rather than on a text change, and typing raises no
    ''' Click, so this handler does not run while the user types in that box.
    ''' </summary>
    Private Sub txtController_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtController.Click
        ' Rebuilds Machine with the same records, order and check-box gating as the text-change
        ' handler, so both give identical Machine text for the same form state; a change to a
        ' record in one handler belongs in the other too.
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

        ' txtMachCode is cleared and then filled with the controller record alone, built directly
        ' on the box rather than copied from Machine, which replaces any machine-name record the
        ' text-change handler put there.
        txtMachCode.Text = ""

        ' Each &= on Text reads the box, concatenates and assigns back, so the box's text is set
        ' sixteen times; the result matches the controller record appended to Machine above.
        txtMachCode.Text &= "*-----------------------------------" & vbCrLf
        txtMachCode.Text &= ":ATTRNAME=CONTROLLER_TYPE" & vbCrLf
        txtMachCode.Text &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        txtMachCode.Text &= ":ATTRVTYPE=CHARACTER" & vbCrLf
        txtMachCode.Text &= ":ATTRSEL=N" & vbCrLf
        txtMachCode.Text &= ":ATTRINLEN=60" & vbCrLf
        txtMachCode.Text &= ":ATTRSHORT=Controller Type" & vbCrLf
        ' Reads txtController again here, so both copies of the controller record carry the same
        ' default.
        txtMachCode.Text &= ":ATTRDEFAULT=" & txtController.Text & vbCrLf
        txtMachCode.Text &= ":CODETYPE=FORMAT" & vbCrLf
        txtMachCode.Text &= ":WORD_ADDRESS_BEF=|(|CONTROLLER=" & vbCrLf
        txtMachCode.Text &= ":WORD_ADDRESS_AFT=|)" & vbCrLf
        txtMachCode.Text &= ":LEFT_PLACES=0" & vbCrLf
        txtMachCode.Text &= ":RIGHT_PLACES=0" & vbCrLf
        txtMachCode.Text &= ":UNITFLAG=NON_CONVERT" & vbCrLf
        txtMachCode.Text &= ":ATTRUSED=1" & vbCrLf
        txtMachCode.Text &= ":ATTREND" & vbCrLf
        ' Appending to Machine resumes here; the txtMachCode block in between does not alter
        ' Machine's record order of name, controller, traverse rate, then optional records.
        Machine &= "*-----------------------------------" & vbCrLf
        Machine &= ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine &= ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine &= ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine &= ":ATTRSEL=N" & vbCrLf
        Machine &= ":ATTRINLEN=10" & vbCrLf
        Machine &= ":ATTRSHORT=Traverse Rate" & vbCrLf
        Machine &= ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine &= ":ATTREND" & vbCrLf

        ' From here the six optional records repeat the text-change handler's blocks line for
        ' line, in the same order and under the same Checked test.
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
        End If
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
        ' Library version takes its default from txtLibraryVersion and library subversion from
        ' txtLibrarySubVersion, as in the other handler.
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
        ' The license number and expiration records again take no text box value and leave
        ' ATTRDEFAULT empty.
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
        ' This is the last possible record: when checked, Machine ends with its ":ATTREND" plus
        ' CR+LF; otherwise Machine ends with whichever record was added last above.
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
