' Rebuilds the form's Machine text, a run of attribute blocks, when either of two option check
' boxes is cleared, and enables or disables that box's text field as it toggles. Each handler
' resets Machine to empty, appends three fixed blocks (machine name, controller type, traverse
' rate) filled from the form's text boxes, then appends one block for each other option box that
' is checked, in a fixed order, leaving out the block of the box just cleared. Every block opens
' with a dashed separator line and closes with ":ATTREND", and every line ends in vbCrLf. Checking
' a box only enables its text box and leaves Machine as it was, so Machine keeps whatever the last
' rebuild produced.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every toggle of chkCAMWorksVersionDate. The Handles clause ties it to that check
    ''' box, so the DirectCast of sender to CheckBox holds here; wiring it to a non-CheckBox control
    ''' would throw InvalidCastException.
    ''' </summary>
    Private Sub chkCAMWorksVersionDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCAMWorksVersionDate.CheckedChanged
        ' Checked is a Boolean, so exactly one of the two If tests below passes on each toggle,
        ' and the text box's Enabled state always follows the check box.
        If DirectCast(sender, CheckBox).Checked = True Then
            Me.txtCAMWorksVersionDate.Enabled = True
        End If
        If DirectCast(sender, CheckBox).Checked = False Then
            ' Clearing the text before disabling means a later re-check starts from an empty date
            ' field rather than the old value.
            Me.txtCAMWorksVersionDate.Text = ""
            Me.txtCAMWorksVersionDate.Enabled = False
            ' Machine is rebuilt from empty, not patched, so any block added by an earlier rebuild
            ' for the now-cleared version date is dropped rather than left behind.
            Machine = ""
            ' Block layout: a separator, then ATTRNAME, ATTRTYPE, ATTRVTYPE, ATTRSEL, ATTRINLEN
            ' and ATTRSHORT, an ATTRDEFAULT taken from a text box, format lines, then ATTRUSED=1
            ' and ATTREND; later blocks repeat this shape with different names and lengths.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
            ' The default is read from the text box at the moment of the toggle; an empty box
            ' yields the bare line ":ATTRDEFAULT=" with nothing after the equals sign.
            Machine = Machine & ":ATTRDEFAULT=" & Me.txtMachineName.Text & vbCrLf
            Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
            ' The BEF text starts with "|(" and the AFT text on the next line is "|)", so each
            ' formatted block pairs an opening and a closing token; later blocks keep this
            ' pairing.
            Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
            Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
            Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
            Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
            Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
            Machine = Machine & ":ATTRUSED=1" & vbCrLf
            ' ATTREND closes the block; every block appended here, fixed or optional, ends with
            ' this line before the next separator.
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

            ' The traverse rate block is DECIMAL with an input length of 10 and carries only the
            ' descriptor lines, with no CODETYPE, word address, places or ATTRUSED lines, unlike
            ' the other blocks.
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=10" & vbCrLf
            Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
            Machine = Machine & ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbCrLf
            Machine = Machine & ":ATTREND" & vbCrLf

            ' Optional blocks follow in this order: CAMWorks version, library version, library
            ' subversion, system license, expiration date. For example, with only
            ' chkCAMWorksVersion and chkSysLicense checked, Machine ends up with five blocks: the
            ' three fixed ones plus these two.
            If Me.chkCAMWorksVersion.CheckState = CheckState.Checked Then

                Machine = Machine & "*-----------------------------------" & vbCrLf
                Machine = Machine & ":ATTRNAME=CAMWORKS VERSION" & vbCrLf
                Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
                Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
                Machine = Machine & ":ATTRSEL=N" & vbCrLf
                Machine = Machine & ":ATTRINLEN=30" & vbCrLf
                Machine = Machine & ":ATTRSHORT=Version" & vbCrLf
                ' The optional blocks that take their default from a text box also add a VAR line
                ' and ATTRSPACES=YES, which the fixed blocks do not have.
                Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersion.Text & vbCrLf
                Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_BEF=|(|CAMWORKS|VERSION=" & vbCrLf
                ' The VAR name is written with a space here but with an underscore in the library
                ' blocks; each spelling must be copied exactly as it stands when these blocks are
                ' edited.
                Machine = Machine & ":VAR=CAMWORKS VERSION" & vbCrLf
                Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
                Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
                Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
                Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
                Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
                Machine = Machine & ":ATTRUSED=1" & vbCrLf
                Machine = Machine & ":ATTREND" & vbCrLf
            End If
            ' txtMachCode is emptied on each rebuild; its position between blocks does not change
            ' the text built into Machine.
            Me.txtMachCode.Text = ""
            ' Library version is included only when its own box is checked; its text box supplies
            ' the default and its block uses a 30-character input length.
            If Me.chkLibraryVersion.CheckState = CheckState.Checked Then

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
            ' The library subversion block has the same shape as the library version block, with
            ' its own name, word address and VAR name.
            If Me.chkLibrarySubVersion.CheckState = CheckState.Checked Then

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


            ' The system license block writes an empty ATTRDEFAULT and has no VAR or ATTRSPACES
            ' line, so nothing typed on the form reaches it.
            If Me.chkSysLicense.CheckState = CheckState.Checked Then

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

            ' The expiration date block is the last block and has the same shape as the license
            ' block, with an empty default.
            If Me.chkLicenseExperationDate.CheckState = CheckState.Checked Then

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


	''' <summary>
	''' Mirrors the handler above for chkLibraryVersion. When unchecked it rebuilds Machine the same
	''' way but swaps the optional blocks: the library version block is left out and the version
	''' date block is added when its box is checked.
	''' </summary>
	Private Sub chkLibraryVersion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLibraryVersion.CheckedChanged

		If DirectCast(sender, CheckBox).Checked = True Then
			Me.txtLibraryVersion.Enabled = True
		End If
		' Only an uncheck rebuilds Machine; a check just re-enables txtLibraryVersion for typing.
		If DirectCast(sender, CheckBox).Checked = False Then

			' Clearing the text before disabling means a later re-check starts from an empty
			' library version field rather than the old value.
			Me.txtLibraryVersion.Text = ""
			Me.txtLibraryVersion.Enabled = False
			' Starting from empty again means the library version block from an earlier rebuild is
			' gone after this point.
			Machine = ""
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=60" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtMachineName.Text & vbCrLf
			Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
			Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
			Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
			Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
			Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
			Machine = Machine & ":ATTRUSED=1" & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf

			' The controller block is identical to the one in the other handler, so a change to
			' any fixed block has to be made in both handlers to keep their output consistent.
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

			' The traverse rate block again carries only the descriptor lines, with DECIMAL type
			' and a 10-character input length.
			Machine = Machine & "*-----------------------------------" & vbCrLf
			Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
			Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
			Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
			Machine = Machine & ":ATTRSEL=N" & vbCrLf
			Machine = Machine & ":ATTRINLEN=10" & vbCrLf
			Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
			Machine = Machine & ":ATTRDEFAULT=" & Me.txtTraverse.Text & vbCrLf
			Machine = Machine & ":ATTREND" & vbCrLf

			' Optional order in this handler: CAMWorks version, version date, library subversion,
			' system license, expiration date. With all five checked, Machine holds eight blocks.
			If Me.chkCAMWorksVersion.CheckState = CheckState.Checked Then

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

			' The version date block appears only in this handler, since the other handler runs
			' only when its own box has just been cleared.
			If Me.chkCAMWorksVersionDate.CheckState = CheckState.Checked Then

				Machine = Machine & "*-----------------------------------" & vbCrLf
				Machine = Machine & ":ATTRNAME=VERSION DATE" & vbCrLf
				Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
				Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
				Machine = Machine & ":ATTRSEL=N" & vbCrLf
				Machine = Machine & ":ATTRINLEN=30" & vbCrLf
				Machine = Machine & ":ATTRSHORT=Version Date" & vbCrLf
				' The default comes from txtCAMWorksVersionDate, which the other handler empties
				' when its box is cleared, so a cleared date box gives an empty default here.
				Machine = Machine & ":ATTRDEFAULT=" & Me.txtCAMWorksVersionDate.Text & vbCrLf
				Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
				Machine = Machine & ":WORD_ADDRESS_BEF=|(|VERSION|DATE=" & vbCrLf
				' The VAR name "VERSION DATE" uses a space, matching the CAMWorks version block
				' rather than the underscore names of the library blocks.
				Machine = Machine & ":VAR=VERSION DATE" & vbCrLf
				Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
				Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
				Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
				Machine = Machine & ":ATTRSPACES=YES" & vbCrLf
				Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
				Machine = Machine & ":ATTRUSED=1" & vbCrLf
				Machine = Machine & ":ATTREND" & vbCrLf
			End If
			' As in the other handler, txtMachCode is emptied during the rebuild, here after the
			' version date block and before library subversion.
			Me.txtMachCode.Text = ""
			' Library subversion is still added here when checked, so clearing library version
			' does not remove the subversion block.
			If Me.chkLibrarySubVersion.CheckState = CheckState.Checked Then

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


			' The license block here matches the one in the other handler, with an empty default
			' and no VAR line.
			If Me.chkSysLicense.CheckState = CheckState.Checked Then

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

			' The expiration date block again closes the run of blocks, so Machine always ends
			' with ATTREND and a trailing vbCrLf.
			If Me.chkLicenseExperationDate.CheckState = CheckState.Checked Then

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

End Class
