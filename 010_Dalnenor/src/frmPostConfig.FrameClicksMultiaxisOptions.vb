' Builds preview text for configuration entries as the user works the form. Clicking an operation
' frame rewrites txtDrillCode or txtBoreCode with a block that names that drilling or boring cycle
' and lists its ticked options. Axis check boxes, option buttons and word-address text boxes each
' overwrite txtHeaderCode with the header or attribute line they govern. The 4th- and 5th-axis
' preposition and multiaxis boxes also tick, untick, enable and disable each other. Setting a
' CheckState from code raises that box's CheckedChanged at once, so these handlers run nested
' inside one another, and whichever one writes txtHeaderCode last decides what it shows.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds txtDrillCode as a spot-drilling block: a dashed separator, OPERID, OPERSUB, one
	''' OPERLIST line for each ticked box in index order 1 to 6, then OPEREND, with every line
	''' ending in CR LF. Under Option Strict Off the CheckState enum is tested as a number, so
	''' Unchecked (0) adds nothing while Checked (1) and Indeterminate (2) both add a line. Index 0
	''' of the array is never read. For example, with boxes 1 and 4 ticked the lines are the
	''' separator, OPERID, OPERSUB, ':OPERLIST=abs inc', ':OPERLIST=dwell' and ':OPEREND'.
	''' </summary>
	Private Sub fraOperSpotDrill_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraOperSpotDrill.MouseClick
		
		' Plain assignment, not append, discards the block left by the previous click, so the box
		' holds only the most recently clicked drilling operation.
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=SPOT_DRILLING" & vbCrLf
		If chkSpotDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkSpotDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkSpotDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkSpotDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=dwell" & vbCrLf
		If chkSpotDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkSpotDrill(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Same block shape as spot drilling but with five boxes and no dwell option, so 'x tool
	''' change' comes from index 4 here rather than 5; each check-box array has its own
	''' index-to-option mapping, which must match the layout of its frame.
	''' </summary>
	Private Sub fraOperPeckDrill_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraOperPeckDrill.MouseClick
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=PECKING" & vbCrLf
		If chkPeckDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPeckDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkPeckDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPeckDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPeckDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' High-speed pecking uses the same five-box layout as plain pecking and differs only in the
	''' OPERSUB line.
	''' </summary>
	Private Sub fraOperSpeedPeck_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraOperSpeedPeck.MouseClick
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=HIGH_SPEED_PECKING" & vbCrLf
		If chkSpeedPeck(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkSpeedPeck(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkSpeedPeck(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkSpeedPeck(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkSpeedPeck(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Tapping reads six boxes; index 6 adds the rigid tap line after the two tool change lines.
	''' </summary>
	Private Sub fraOperTap_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraOperTap.MouseClick
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=TAPPING" & vbCrLf
		If chkTap(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkTap(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkTap(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkTap(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkTap(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkTap(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Reverse tapping has exactly the tapping option list and differs only in its OPERSUB value,
	''' so a change to one list likely needs the same change in the other.
	''' </summary>
	Private Sub _fraOperRevTap_1_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _fraOperRevTap_1.MouseClick
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=REVERSE_TAPPING" & vbCrLf
		If chkRevTap(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkRevTap(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkRevTap(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkRevTap(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkRevTap(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkRevTap(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=rigid tap" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Variable pecking reads six boxes; index 6 adds the minimum increment line, which is unique
	''' to this cycle.
	''' </summary>
	Private Sub FraOperVarPeck_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles FraOperVarPeck.MouseClick
		
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=VARIABLE_PECKING" & vbCrLf
		If chkVarPeck(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkVarPeck(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkVarPeck(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkVarPeck(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkVarPeck(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkVarPeck(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=minimum increment" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Boring-type cycles write to txtBoreCode instead, so the drilling and boring previews are
	''' kept independently. Every block in this file, boring ones included, carries the same OPERID,
	''' and only OPERSUB tells the cycles apart. Here index 4 is shift amount, which moves the tool
	''' change lines to indexes 5 and 6.
	''' </summary>
	Private Sub _fraOperBackBore_1_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _fraOperBackBore_1.MouseClick
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BACK_BORING" & vbCrLf
		If chkBackBore(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkBackBore(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkBackBore(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkBackBore(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
		If chkBackBore(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkBackBore(6).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Bore dwell puts dwell at index 4, ahead of the tool change lines.
	''' </summary>
	Private Sub _fraOperBoreDwell_1_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _fraOperBoreDwell_1.MouseClick
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORE_DWELL" & vbCrLf
		If chkBoreDwell(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkBoreDwell(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkBoreDwell(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkBoreDwell(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		If chkBoreDwell(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkBoreDwell(6).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Fine boring reads seven boxes, with dwell at index 7, after the tool change lines. Output
	''' order follows the index, not the kind of option: with boxes 4 and 7 ticked, 'shift amount'
	''' is written before 'dwell'.
	''' </summary>
	Private Sub _fraOperFineBore_1_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _fraOperFineBore_1.MouseClick
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=FINE_BORING" & vbCrLf
		If chkFineBore(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkFineBore(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkFineBore(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkFineBore(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
		If chkFineBore(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkFineBore(6).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		If chkFineBore(7).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Plain boring reads five boxes: the three common options followed by the two tool change
	''' lines.
	''' </summary>
	Private Sub _fraOperBoring_1_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _fraOperBoring_1.MouseClick
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORING" & vbCrLf
		If chkBore(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkBore(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkBore(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkBore(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkBore(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Reaming with dwell mirrors the bore dwell layout, with dwell at index 4.
	''' </summary>
	Private Sub _fraOperReamDwell_1_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _fraOperReamDwell_1.MouseClick
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING_DWELL" & vbCrLf
		If chkReamDwell(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkReamDwell(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkReamDwell(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkReamDwell(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		If chkReamDwell(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkReamDwell(6).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Plain reaming mirrors plain boring: five boxes with the tool changes at indexes 4 and 5.
	''' </summary>
	Private Sub _fraOperReam_1_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles _fraOperReam_1.MouseClick
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING" & vbCrLf
		If chkReam(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkReam(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkReam(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkReam(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkReam(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Keeps the 4th-axis controls consistent with this box. When it is ticked, the rotation,
	''' 4th-lock, multiaxis-type and feedrate controls are enabled. When it is unticked, everything
	''' is shut down, unless the 5th-axis preposition box is still ticked, in which case this box is
	''' ticked again.
	''' </summary>
	Private Sub chk4AxisPreposition_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk4AxisPreposition.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: USING_4TH_AXIS=YES"
            ' When there is no 5th axis, 5th-axis multiaxis is cleared and the 5th-lock and tilt
            ' controls are disabled. This block is skipped when chk5AxisPreposition's checked
            ' branch calls in here, because that box is already Checked by the time this handler
            ' runs.
            If chk5AxisPreposition.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                ' If chk5AxisMultiaxis was ticked, this raises its handler, which replaces the
                ' header just written with the 5AXIS_MULTIAXIS_SUPPORT=NO line.
                chk5AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Unchecked
                chk5thLock.CheckState = System.Windows.Forms.CheckState.Unchecked
                chk5thLock.Enabled = False
                txt5thLock.Enabled = False
                lbl5thLock.Enabled = False
                txt5thUnlock.Enabled = False
                lbl5thUnlock.Enabled = False
                txtTilt.Enabled = False
                lblTilt.Enabled = False
                lblTiltTrailing.Enabled = False
                txtTiltTrailing.Enabled = False
            End If
            ' These 4th-axis controls are enabled on both paths; when the 5th axis is on, the
            ' 5th-axis controls are left in whatever state chk5AxisPreposition set.
            fra5AxisMultiaxis.Enabled = True
            fraMultiType(1).Enabled = True
            fraMultiType(2).Enabled = True
            txtRotation.Enabled = True
            lblRotation.Enabled = True
            lblRotateTrailing.Enabled = True
            txtRotateTrailing.Enabled = True
            chk4thLock.Enabled = True
            txt4thLock.Enabled = True
            lbl4thLock.Enabled = True
            txt4thUnlock.Enabled = True
            lbl4thUnlock.Enabled = True
            optMulti(1).Enabled = True
            optMulti(2).Enabled = True
            optMulti(3).Enabled = True
            optMulti(4).Enabled = True
            optMulti(5).Enabled = True
            chkReverseFeedrate.Enabled = True

            ' Cylindrical is only made available here; its tick state is not changed.
            chkCylindrical.Enabled = True
        End If

        If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            ' Written first but kept only on the Else path; on the shut-down path it is replaced
            ' by the NO line and then possibly by nested handlers.
            txtHeaderCode.Text = ":C: USING_4TH_AXIS=YES"
            If chk5AxisPreposition.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                ' Full shut-down: every 4th- and 5th-axis control is disabled, and the multiaxis
                ' and cylindrical boxes are cleared.
                txtHeaderCode.Text = ":C: USING_4TH_AXIS=NO"
                fra5AxisMultiaxis.Enabled = False
                fraMultiType(1).Enabled = False
                fraMultiType(2).Enabled = False
                chk4thLock.Enabled = False
                txt4thLock.Enabled = False
                lbl4thLock.Enabled = False
                txt4thUnlock.Enabled = False
                lbl4thUnlock.Enabled = False
                chk5thLock.Enabled = False
                txt5thLock.Enabled = False
                lbl5thLock.Enabled = False
                txt5thUnlock.Enabled = False
                lbl5thUnlock.Enabled = False
                txtRotation.Enabled = False
                lblRotation.Enabled = False
                txtTilt.Enabled = False
                lblTilt.Enabled = False
                lblRotateTrailing.Enabled = False
                txtRotateTrailing.Enabled = False
                lblTiltTrailing.Enabled = False
                txtTiltTrailing.Enabled = False
                optMulti(1).Enabled = False
                optMulti(2).Enabled = False
                optMulti(3).Enabled = False
                optMulti(4).Enabled = False
                optMulti(5).Enabled = False
                chkReverseFeedrate.Enabled = False
                ' Unticking raises chk4AxisMultiaxis's handler, which, when chk5AxisMultiaxis is
                ' also unticked, writes 4AXIS_MULTIAXIS_SUPPORT=NO and disables cmdKinFile, so
                ' that line ends up in the header.
                chk4AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCylindrical.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCylindrical.Enabled = False
                optCylindrical.Enabled = False
            Else
                ' The 4th axis cannot be switched off while the 5th-axis preposition box is
                ' ticked. Re-ticking raises this handler again, which runs the checked branch and
                ' writes USING_4TH_AXIS=YES back.
                chk4AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
                chkCylindrical.Enabled = True
            End If
        End If
	End Sub
	
	''' <summary>
	''' Turning the 5th axis on also forces the 4th axis on and enables every rotation, tilt, lock
	''' and multiaxis-type control. Turning it off disables only the 5th-axis and tilt controls and
	''' clears 5th-axis multiaxis, leaving the 4th-axis state as it was.
	''' </summary>
	Private Sub chk5AxisPreposition_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk5AxisPreposition.CheckedChanged
		If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			' This must come before the header write. The nested 4th-axis handler sees this box
			' already Checked and so skips disabling the 5th-axis controls, and the header line it
			' writes is replaced on the next line.
			chk4AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
			txtHeaderCode.Text = ":C: USING_5TH_AXIS=YES"
			fra5AxisMultiaxis.Enabled = True
			chk5AxisMultiaxis.Enabled = True
			fraMultiType(1).Enabled = True
			fraMultiType(2).Enabled = True
			txtRotation.Enabled = True
			lblRotation.Enabled = True
			lblRotateTrailing.Enabled = True
			txtRotateTrailing.Enabled = True
			chk4thLock.Enabled = True
			txt4thLock.Enabled = True
			lbl4thLock.Enabled = True
			txt4thUnlock.Enabled = True
			lbl4thUnlock.Enabled = True
			chk5thLock.Enabled = True
			txt5thLock.Enabled = True
			lbl5thLock.Enabled = True
			txt5thUnlock.Enabled = True
			lbl5thUnlock.Enabled = True
			txtRotation.Enabled = True
			lblRotation.Enabled = True
			txtTilt.Enabled = True
			lblTilt.Enabled = True
			lblRotateTrailing.Enabled = True
			txtRotateTrailing.Enabled = True
			lblTiltTrailing.Enabled = True
			txtTiltTrailing.Enabled = True
			optMulti(1).Enabled = True
			optMulti(2).Enabled = True
			optMulti(3).Enabled = True
			optMulti(4).Enabled = True
			optMulti(5).Enabled = True
			chkCylindrical.Enabled = True
		End If
		' The 4th-axis preposition box stays ticked and its controls stay enabled; only the
		' 5th-axis items are turned off.
		If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
			txtHeaderCode.Text = ":C: USING_5TH_AXIS=NO"
			chk5thLock.Enabled = False
			txt5thLock.Enabled = False
			lbl5thLock.Enabled = False
			txt5thUnlock.Enabled = False
			lbl5thUnlock.Enabled = False
			txtTilt.Enabled = False
			lblTilt.Enabled = False
			lblTiltTrailing.Enabled = False
			txtTiltTrailing.Enabled = False
			' If chk5AxisMultiaxis was ticked, its handler runs here and replaces the header with
			' 5AXIS_MULTIAXIS_SUPPORT=NO. chk4AxisMultiaxis is not cleared by this step.
			chk5AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Unchecked
			chk5AxisMultiaxis.Enabled = False
		End If
	End Sub


    ''' <summary>
    ''' 4-axis multiaxis requires the 4th-axis preposition and controls cmdKinFile. Unticking it is
    ''' refused while 5-axis multiaxis is still ticked.
    ''' </summary>
    Private Sub chk4AxisMultiaxis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk4AxisMultiaxis.CheckedChanged
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: 4AXIS_MULTIAXIS_SUPPORT=YES"
            ' If the preposition box was unticked, its handler runs nested here and overwrites the
            ' header with USING_4TH_AXIS=YES.
            chk4AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
            cmdKinFile.Enabled = True
        End If
        If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: 4AXIS_MULTIAXIS_SUPPORT=YES"
            ' Only when 5-axis multiaxis is off can 4-axis multiaxis actually turn off and take
            ' cmdKinFile with it.
            If chk5AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                txtHeaderCode.Text = ":C: 4AXIS_MULTIAXIS_SUPPORT=NO"
                cmdKinFile.Enabled = False
            Else
                chk4AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
                ' Re-ticking this same box raises this handler again, and its checked branch
                ' repeats the header write, the preposition tick and the cmdKinFile enable.
                chk4AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Checked
                cmdKinFile.Enabled = True
            End If
        End If
    End Sub


    '--------------------------------------------------------------------------------
    'this will set the flag for the header :C: 5AXIS_MULTIAXIS_SUPPORT=YES
    Private Sub chk5AxisMultiaxis_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk5AxisMultiaxis.CheckedChanged
        ' Ticking cascades: the 5-axis preposition box is ticked first, which in turn ticks the
        ' 4-axis preposition box, and then 4-axis multiaxis is ticked. Each nested handler that
        ' actually changes state may rewrite txtHeaderCode, so the line shown afterwards comes
        ' from whichever wrote last.
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: 5AXIS_MULTIAXIS_SUPPORT=YES"
            chk5AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
            chk4AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Checked
            cmdKinFile.Enabled = True
        End If
        ' Unticking only updates the header; the preposition boxes, chk4AxisMultiaxis and
        ' cmdKinFile are left unchanged.
        If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: 5AXIS_MULTIAXIS_SUPPORT=NO"
        End If
    End Sub


    '--------------------------------------------------------------------------------
    'enable/disable 4th axis lock
    Private Sub chk4thLock_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk4thLock.CheckedChanged

        ' The header line reflects only this box; the lock and unlock text boxes are not read
        ' here.
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: USING_4TH_AXIS_LOCK=YES"
        End If
        If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: USING_4TH_AXIS_LOCK=NO"
        End If

    End Sub
    '--------------------------------------------------------------------------------
    'enable/disable 5th axis lock
    Private Sub chk5thLock_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk5thLock.CheckedChanged

        ' Works like the 4th-axis lock handler, but for the 5th-axis lock.
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: USING_5TH_AXIS_LOCK=YES"
        End If
        If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: USING_5TH_AXIS_LOCK=NO"
        End If

    End Sub

    '--------------------------------------------------------------------------------
    'enable/disable reverse feedrate
    Private Sub chkReverseFeedrate_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReverseFeedrate.CheckedChanged

        ' Only the header preview changes; no other control is enabled or ticked from here.
        If CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: USING_REVERSE_FEEDRATE=YES"
        End If
        If Not CType(eventSender, System.Windows.Forms.CheckBox).Checked Then
            txtHeaderCode.Text = ":C: USING_REVERSE_FEEDRATE=NO"
        End If

    End Sub
    '--------------------------------------------------------------------------------
    'multiaxis direction
    Private Sub _optMulti_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optMulti_1.CheckedChanged
        ' CheckedChanged fires both for the button losing the check and for the one gaining it.
        ' The Checked test means only the newly selected button writes its line. Buttons 1, 2 and
        ' 3 map to type values 0, 1 and 2.
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            txtHeaderCode.Text = ":C: MULTIAXIS_TYPE=0"
        End If

    End Sub

    Private Sub _optMulti_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optMulti_2.CheckedChanged
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            txtHeaderCode.Text = ":C: MULTIAXIS_TYPE=1"
        End If

    End Sub

    Private Sub _optMulti_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optMulti_3.CheckedChanged
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            txtHeaderCode.Text = ":C: MULTIAXIS_TYPE=2"
        End If

    End Sub

    ''' <summary>
    ''' Buttons 4 and 5 set a different key, ROTATION_DIRECTION, with values 0 and 1, rather than
    ''' continuing the MULTIAXIS_TYPE numbering.
    ''' </summary>
    Private Sub _optMulti_4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optMulti_4.CheckedChanged
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            txtHeaderCode.Text = ":C: ROTATION_DIRECTION=0"
        End If
    End Sub
    Private Sub _optMulti_5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _optMulti_5.CheckedChanged
        If CType(eventSender, System.Windows.Forms.RadioButton).Checked Then
            txtHeaderCode.Text = ":C: ROTATION_DIRECTION=1"
        End If
    End Sub

    '--------------------------------------------------------------------------------
    'get the parameters that trig the execution of multiaxis

    Private Sub txtRotation_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtRotation.Click
        ' Click, Enter and TextChanged all build the same two-line preview: the attribute name,
        ' then the leading word address with the box text after a '|'. For text 'H' this gives
        ' ':ATTRNAME=A', CR LF, ':WORD_ADDRESS_BEF=|H'. Empty text leaves the line ending in '|',
        ' and no CR LF follows the second line.
        txtHeaderCode.Text = ":ATTRNAME=A" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_BEF=" & "|" & txtRotation.Text
    End Sub

    ''' <summary>
    ''' Entering the box by keyboard shows the same preview as clicking it, so the header matches
    ''' the focused box.
    ''' </summary>
    Private Sub txtRotation_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtRotation.Enter
        txtHeaderCode.Text = ":ATTRNAME=A" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_BEF=" & "|" & txtRotation.Text
    End Sub

    ''' <summary>
    ''' TextChanged also fires when code assigns Text, so filling this box programmatically replaces
    ''' whatever txtHeaderCode showed before.
    ''' </summary>
    Private Sub txtRotation_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtRotation.TextChanged
        txtHeaderCode.Text = ":ATTRNAME=A" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_BEF=" & "|" & txtRotation.Text
    End Sub

    '--------------------------------------------------------------------------------
    'get the parameters that trig the execution of multiaxis
    Private Sub txtTilt_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtTilt.Click
        ' The tilt box builds the same preview as rotation, but under attribute B.
        txtHeaderCode.Text = ":ATTRNAME=B" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_BEF=" & "|" & txtTilt.Text
    End Sub

    Private Sub txtTilt_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtTilt.Enter
        txtHeaderCode.Text = ":ATTRNAME=B" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_BEF=" & "|" & txtTilt.Text
    End Sub

    Private Sub txtTilt_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtTilt.TextChanged
        txtHeaderCode.Text = ":ATTRNAME=B" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_BEF=" & "|" & txtTilt.Text
    End Sub

    '--------------------------------------------------------------------------------
    'get the parameters that trig the execution of multiaxis

    Private Sub txtRotateTrailing_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtRotateTrailing.Click
        ' The trailing boxes write WORD_ADDRESS_AFT instead of WORD_ADDRESS_BEF. Rotation trailing
        ' keeps attribute A, so this pairs with txtRotation.
        txtHeaderCode.Text = ":ATTRNAME=A" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_AFT=" & "|" & txtRotateTrailing.Text
    End Sub
    Private Sub txtRotateTrailing_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtRotateTrailing.Enter
        txtHeaderCode.Text = ":ATTRNAME=A" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_AFT=" & "|" & txtRotateTrailing.Text
    End Sub
    Private Sub txtRotateTrailing_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtRotateTrailing.TextChanged
        txtHeaderCode.Text = ":ATTRNAME=A" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_AFT=" & "|" & txtRotateTrailing.Text
    End Sub

    '--------------------------------------------------------------------------------
    'get the parameters that trig the execution of multiaxis

    Private Sub txtTiltTrailing_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtTiltTrailing.Click
        ' Tilt trailing pairs with txtTilt under attribute B and writes the trailing address key.
        txtHeaderCode.Text = ":ATTRNAME=B" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_AFT=" & "|" & txtTiltTrailing.Text
    End Sub
    Private Sub txtTiltTrailing_Enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtTiltTrailing.Enter
        txtHeaderCode.Text = ":ATTRNAME=B" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_AFT=" & "|" & txtTiltTrailing.Text
    End Sub
    Private Sub txtTiltTrailing_TextChanged(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles txtTiltTrailing.TextChanged
        txtHeaderCode.Text = ":ATTRNAME=B" & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":WORD_ADDRESS_AFT=" & "|" & txtTiltTrailing.Text
    End Sub
End Class
