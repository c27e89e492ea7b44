' Event handlers on the post configuration form keep dependent controls in step and regenerate
' text fragments as options change. The two gun-drilling boxes act as mutually exclusive choices
' that together gate five related option boxes. The arc-radius controls mirror their value into
' txtMiscCode, and the probe frame and box rebuild the probing operation block in txtMillCode. Two
' option buttons refill lstSectionList with a fixed set of section names and reset the shared
' SectionCount, and clearing the version box rebuilds the shared Machine string of attribute
' blocks from the form's text boxes and optional-block check boxes. WinForms raises CheckedChanged
' and TextChanged when code changes a control, so an assignment in one handler can run another.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Checking this box forces chkGunCannedCycle off, so at most one of the two is checked at a
	''' time. Unchecking the other box raises its handler. That handler's off branch sees this box
	''' already checked, so it leaves the shared option boxes enabled, and this handler then enables
	''' all five. The coolant box follows GunDrillingCoolant: it is enabled only when that value is
	''' 0 and disabled for any other value.
	''' </summary>
	Private Sub chkGunLongCode_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunLongCode.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			chkGunCannedCycle.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkGunAbsInc.Enabled = True
			chkGunWorkCoord.Enabled = True
			If GunDrillingCoolant = 0 Then
				chkGunCoolant.Enabled = True
			Else
				chkGunCoolant.Enabled = False
			End If
			chkGunXToolChangePos.Enabled = True
			chkGunYToolChangePos.Enabled = True
		End If
		' The five shared boxes are disabled only when neither gun box is checked. If this box
		' went off because chkGunCannedCycle was just checked, the other box is checked and
		' nothing is disabled here.
		If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			If chkGunCannedCycle.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				chkGunAbsInc.Enabled = False
				chkGunWorkCoord.Enabled = False
				chkGunCoolant.Enabled = False
				chkGunXToolChangePos.Enabled = False
				chkGunYToolChangePos.Enabled = False
			End If
		End If
	End Sub
	''' <summary>
	''' This mirrors chkGunLongCode_CheckedChanged with the roles swapped. One difference: when
	''' GunDrillingCoolant is nonzero this branch does not touch chkGunCoolant, so its enabled state
	''' stays as it was, whereas the long-code handler explicitly disables it.
	''' </summary>
	Private Sub chkGunCannedCycle_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunCannedCycle.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			chkGunLongCode.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkGunAbsInc.Enabled = True
			chkGunWorkCoord.Enabled = True
			If GunDrillingCoolant = 0 Then
				chkGunCoolant.Enabled = True
			End If
			chkGunXToolChangePos.Enabled = True
			chkGunYToolChangePos.Enabled = True
		End If
		' This uses the same guard as the long-code handler: disabling happens only once both
		' boxes are unchecked, for example when this box is unchecked by hand while chkGunLongCode
		' is already off.
		If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			If chkGunLongCode.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				chkGunAbsInc.Enabled = False
				chkGunWorkCoord.Enabled = False
				chkGunCoolant.Enabled = False
				chkGunXToolChangePos.Enabled = False
				chkGunYToolChangePos.Enabled = False
			End If
		End If
	End Sub

	''' <summary>
	''' When FirstLoad is 1 the click shows nothing, but FirstLoad is reset to 0 afterwards in every
	''' case. The next click therefore shows frmCAMWorksMultiAxis, as do later clicks unless
	''' something sets FirstLoad back to 1.
	''' </summary>
	Private Sub cmdKinFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdKinFile.Click
		If FirstLoad = 1 Then
		Else
			frmCAMWorksMultiAxis.Show()
		End If
		FirstLoad = 0
	End Sub
	Private Sub chkMaxArcRadius_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMaxArcRadius.CheckedChanged
		' On checking, the radius text box is enabled and its current text is copied into
		' txtMiscCode as a MAX_ARC_RADIUS line. The deviation frame is enabled, its box is checked
		' and its text is reset to .001.
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			lblMaxArcRadius.Enabled = True
			txtMaxArcRadius.Enabled = True
			txtMiscCode.Text = ":C: MAX_ARC_RADIUS=" & txtMaxArcRadius.Text
			fraMaxArcDeviation.Enabled = True
			chkMaxArcDeviation.CheckState = System.Windows.Forms.CheckState.Checked
			txtMaxArcDeviation.Text = ".001"
		Else
			lblMaxArcRadius.Enabled = False
			txtMaxArcRadius.Enabled = False
			txtMiscCode.Text = ":C: MAX_ARC_RADIUS=9999"
			txtMaxArcRadius.Text = "9999"
			fraMaxArcDeviation.Enabled = False
			chkMaxArcDeviation.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtMaxArcDeviation.Text = ".001"
		End If
	End Sub
	''' <summary>
	''' Click, Enter and TextChanged all rebuild the same MAX_ARC_RADIUS line, so txtMiscCode
	''' reflects the box whenever the user touches it, not only while typing. For example, text 2.5
	''' gives :C: MAX_ARC_RADIUS=2.5. The text is copied as is, so an empty box yields a line ending
	''' in =.
	''' </summary>
	Private Sub txtMaxArcRadius_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxArcRadius.Click
		txtMiscCode.Text = ":C: MAX_ARC_RADIUS=" & txtMaxArcRadius.Text
	End Sub
	Private Sub txtMaxArcRadius_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxArcRadius.Enter
		txtMiscCode.Text = ":C: MAX_ARC_RADIUS=" & txtMaxArcRadius.Text
	End Sub
	''' <summary>
	''' This also fires for changes made by code, including the reset to 9999 in
	''' chkMaxArcRadius_CheckedChanged.
	''' </summary>
	Private Sub txtMaxArcRadius_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtMaxArcRadius.TextChanged
		txtMiscCode.Text = ":C: MAX_ARC_RADIUS=" & txtMaxArcRadius.Text
	End Sub
	''' <summary>
	''' txtMillCode is rebuilt from scratch rather than appended to, so repeated entries do not
	''' accumulate text. With the work-coordinate box checked the result is four lines: the dashed
	''' separator, :OPERID=MILL_PROBING, :OPERLIST=work coord and :OPEREND. When it is unchecked,
	''' the OPERLIST line is omitted. The test is &lt;&gt; Unchecked, so an Indeterminate state also
	''' counts as checked.
	''' </summary>
	Private Sub fraProbe_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraProbe.Enter
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROBING" & vbCrLf
		If chkProbeWorkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' This produces the same text as fraProbe_Enter, regenerated whenever the box changes so that
	''' txtMillCode tracks its state at once.
	''' </summary>
	Private Sub chkProbeWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProbeWorkCoord.CheckedChanged
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROBING" & vbCrLf
		If chkProbeWorkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' This is an identical rebuild triggered by a mouse click on the frame, so any change to the
	''' block format must be made in all three probe handlers.
	''' </summary>
	Private Sub fraProbe_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraProbe.MouseClick
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROBING" & vbCrLf
		If chkProbeWorkCoord.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
			txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
	End Sub
	''' <summary>
	''' CheckedChanged fires both for the option being selected and for the one being deselected,
	''' and the Checked test makes only the newly selected option refill the list. The list is
	''' cleared and SectionCount reset to 0 before the 25 probing section names are added in this
	''' fixed order.
	''' </summary>
	Private Sub optProbing_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optProbing.CheckedChanged
		If optProbing.Checked Then
			lstSectionList.Items.Clear()
			SectionCount = 0
			lstSectionList.Items.Add("Line Move Probe Mill")
			lstSectionList.Items.Add("Rapid Move Probe Mill")
			lstSectionList.Items.Add("5axis Rapid Move Probe Mill")
			lstSectionList.Items.Add("Rapid Probe From Tool Change Mill")
			lstSectionList.Items.Add("5axis Rapid Probe From Tool Change Mill")
			lstSectionList.Items.Add("Rapid Z Up Probe Mill")
			lstSectionList.Items.Add("Last Rapid Z Up Probe Mill")
			lstSectionList.Items.Add("Rapid Z Down Probe Mill")
			lstSectionList.Items.Add("First Rapid Z Down Probe Mill")
			lstSectionList.Items.Add("Feed Z Probe Mill")
			lstSectionList.Items.Add("Probe Surface X Toolpath")
			lstSectionList.Items.Add("Probe Surface Y Toolpath")
			lstSectionList.Items.Add("Probe Surface Z Toolpath")
			lstSectionList.Items.Add("Probe Web X Toolpath")
			lstSectionList.Items.Add("Probe Web Y Toolpath")
			lstSectionList.Items.Add("Probe Pocket X Toolpath")
			lstSectionList.Items.Add("Probe Pocket Y Toolpath")
			lstSectionList.Items.Add("Probe Island Pocket X Toolpath")
			lstSectionList.Items.Add("Probe Island Pocket Y Toolpath")
			lstSectionList.Items.Add("Probe Boss Toolpath")
			lstSectionList.Items.Add("Probe Bore Toolpath")
			lstSectionList.Items.Add("Probe Island Bore Toolpath")
			lstSectionList.Items.Add("Probe 3point Boss Toolpath")
			lstSectionList.Items.Add("Probe 3point Bore Toolpath")
			lstSectionList.Items.Add("Probe 3point Island Bore Toolpath")
		End If
	End Sub
	''' <summary>
	''' This follows the same pattern as optProbing_CheckedChanged, loading the 26 cylindrical
	''' section names, so whichever option was selected last decides the list contents.
	''' </summary>
	Private Sub optCylindrical_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCylindrical.CheckedChanged
		If optCylindrical.Checked Then
			lstSectionList.Items.Clear()
			SectionCount = 0
			lstSectionList.Items.Add("Rapid From Tool Change Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Move Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Leadin Move Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Leadout Move Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Leadout To Tool Change Mill Cylindrical")
			lstSectionList.Items.Add("Macro Rapid Call Mill Cylindrical")
			lstSectionList.Items.Add("Last Rapid Z Move Up Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Z Move Up Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Z Move Up Len Comp Mill Cylindrical")
			lstSectionList.Items.Add("Last Rapid Z Move Up Len Comp Mill Cylindrical")
			lstSectionList.Items.Add("First Rapid Z Preload Down Mill Cylindrical")
			lstSectionList.Items.Add("First Rapid Z Move Down Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Z Move Down Mill Cylindrical")
			lstSectionList.Items.Add("Rapid Z Move Down Len Comp Mill Cylindrical")
			lstSectionList.Items.Add("Feed Z Move Down Len Comp Mill Cylindrical")
			lstSectionList.Items.Add("First Feed Z Down Mill Cylindrical")
			lstSectionList.Items.Add("Feed Z Move Down Mill Cylindrical")
			lstSectionList.Items.Add("Line Move Mill Cylindrical")
			lstSectionList.Items.Add("Line Leadin Move Mill Cylindrical")
			lstSectionList.Items.Add("Line Leadout Move Mill Cylindrical")
			lstSectionList.Items.Add("Arc Move Mill Cylindrical")
			lstSectionList.Items.Add("Radius Move Mill Cylindrical")
			lstSectionList.Items.Add("Cylindrical On")
			lstSectionList.Items.Add("Cylindrical Off")
			lstSectionList.Items.Add("Rotate X Cylindrical")
			lstSectionList.Items.Add("Rotate Y Cylindrical")
		End If
	End Sub
	''' <summary>
	''' Checking only enables the version text box. The Machine string is rebuilt only on
	''' unchecking, after the box's text is cleared and the box disabled.
	''' </summary>
	Private Sub chkCAMWorksVersion_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCAMWorksVersion.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtCAMWorksVersion.Enabled = True
		End If
		If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtCAMWorksVersion.Text = ""
			txtCAMWorksVersion.Enabled = False
			' Machine is reset to empty and rebuilt in a fixed order, with each attribute block
			' starting with the dashed separator and ending with :ATTREND. The first four blocks
			' are always written, taking their defaults from txtMachineName, txtController,
			' txtMillHome and txtTraverse exactly as typed.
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

			' The Z home and traverse blocks are DECIMAL descriptors with input lengths 3 and 10.
			' Unlike the two CHARACTER blocks above, they carry no CODETYPE, word-address, places
			' or unit lines.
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

			' txtMachCode is cleared here, but this handler does not write Machine into it.
			txtMachCode.Text = ""

			' Each optional block is appended only when its check box is exactly Checked, so an
			' Indeterminate box is skipped, unlike the probe test above. With all five checked,
			' Machine ends with nine blocks in order: the four fixed ones, then version date,
			' library version, library subversion, system license and expiration date.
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
				' Only the version-date block and the two library blocks carry :VAR= and
				' :ATTRSPACES=YES lines.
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

			' The license and expiration blocks write an empty :ATTRDEFAULT=, so no form value is
			' copied into them.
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

			If chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked Then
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
