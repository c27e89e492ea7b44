' Event handlers for the post-configuration form turn checkbox and option changes into preview
' text, and enable or disable dependent controls. Simple toggles overwrite txtHeaderCode or
' txtMiscCode with one KEY=VALUE line for the latest change. The setup, mill-operation and
' gun-drilling groups instead rebuild a whole block from every box in the group. Setting Checked
' or CheckState in code raises the target's CheckedChanged, so changes cascade: turning world
' positioning on checks chkHeadLength, which regenerates txtSetupCode. GunDrillingCoolant is
' written by the gun-drilling coolant handler and read when long-code gun drilling is enabled.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Disables the cylindrical option first and re-enables it only when the box is checked, so
    ''' after each change the option is enabled exactly when the box is checked.
    ''' </summary>
    Private Sub chkCylindrical_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCylindrical.CheckedChanged
        optCylindrical.Enabled = False

        If chkCylindrical.Checked Then optCylindrical.Enabled = True
    End Sub
    Private Sub chkProbe_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProbe.CheckedChanged
        ' eventSender is typed Object, so reading .Checked on it compiles only because Option
        ' Strict is Off; the property is resolved at run time on whichever control raised the
        ' event. The single ALLOW_PROBING line replaces whatever header line was shown, and the
        ' probing option and frame are usable only while the box is checked.
        If eventSender.Checked Then
            txtHeaderCode.Text = ":ALLOW_PROBING=TRUE"
            optProbing.Enabled = True
            fraProbe.Enabled = True
        Else
            txtHeaderCode.Text = ":ALLOW_PROBING=FALSE"
            optProbing.Enabled = False
            fraProbe.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Overwrites rather than appends, so txtHeaderCode shows only the most recently toggled header
    ''' key, for example :GENERIC_POST=TRUE right after checking.
    ''' </summary>
    Private Sub chkGenericPost_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGenericPost.CheckedChanged
        If eventSender.Checked Then
            txtHeaderCode.Text = ":GENERIC_POST" & "=TRUE"
        Else
            txtHeaderCode.Text = ":GENERIC_POST" & "=FALSE"
        End If
    End Sub
    ''' <summary>
    ''' Same overwrite pattern as the generic-post toggle, with no dependent controls.
    ''' </summary>
    Private Sub chkMill3AxisOnly_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMill3AxisOnly.CheckedChanged
        If eventSender.Checked Then
            txtHeaderCode.Text = ":MILL_3AXIS_ONLY" & "=TRUE"
        Else
            txtHeaderCode.Text = ":MILL_3AXIS_ONLY" & "=FALSE"
        End If
    End Sub
    ''' <summary>
    ''' Only the preview line changes; no other control in this file depends on this box.
    ''' </summary>
    Private Sub chkNoSetFile_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNoSetFile.CheckedChanged
        If eventSender.Checked Then
            txtHeaderCode.Text = ":NO_SET_FILE" & "=TRUE"
        Else
            txtHeaderCode.Text = ":NO_SET_FILE" & "=FALSE"
        End If
    End Sub
    ''' <summary>
    ''' Checking world positioning enables the head-length frame, box and text box and checks
    ''' chkHeadLength. Unchecking reverses each step, and the header preview ends on the matching
    ''' WORLD_POSITIONING line.
    ''' </summary>
    Private Sub chkWorldCoordinates_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWorldCoordinates.CheckedChanged
        If eventSender.Checked Then
            fraHeadLength.Enabled = True
            chkHeadLength.Enabled = True
            ' If chkHeadLength was unchecked, this raises its handler immediately; that handler
            ' rebuilds txtSetupCode with a head length entry and puts 0 into txtHeadLength, so the
            ' reset below leaves the same value.
            chkHeadLength.CheckState = System.Windows.Forms.CheckState.Checked
            optWorldCoordinates.Enabled = True
            txtHeadLength.Enabled = True
            txtHeadLength.Text = "0"
            txtHeaderCode.Text = ":WORLD_POSITIONING" & "=TRUE"
        End If
        ' Tested as a separate If rather than Else; nothing above changes this box, so exactly one
        ' of the two blocks runs.
        If eventSender.Checked = False Then
            fraHeadLength.Enabled = False
            chkHeadLength.Enabled = False
            ' Clearing head length raises its handler as well, so the setup block is rebuilt
            ' without the head length entry.
            chkHeadLength.CheckState = System.Windows.Forms.CheckState.Unchecked
            optWorldCoordinates.Enabled = False
            txtHeadLength.Enabled = False
            txtHeadLength.Text = "0"
            txtHeaderCode.Text = ":WORLD_POSITIONING" & "=FALSE"
        End If
    End Sub
    ''' <summary>
    ''' Enabling canned cycles opens the gun-drilling frame and the canned-cycle box. Turning it off
    ''' shuts the shared frame and clears both gun sub-options only when long-code gun drilling is
    ''' also off; otherwise the long-code controls stay usable and just the canned-cycle box is
    ''' disabled.
    ''' </summary>
    Private Sub chkGunDrillingCannedCycles_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunDrillingCannedCycles.CheckedChanged
        If eventSender.Checked Then
            txtHeaderCode.Text = ":ALLOW_GUN_DRILLING_CANNED_CYCLE" & "=TRUE"
            fraGunDrilling.Enabled = True
            chkGunCannedCycle.Enabled = True
        End If

        If eventSender.Checked = False Then
            txtHeaderCode.Text = ":ALLOW_GUN_DRILLING_CANNED_CYCLE" & "=FALSE"
            ' Read at the moment of the change. When this handler is reached because
            ' chkLongCodeGunDrilling was unchecked, that box already reads Unchecked, so the full
            ' shutdown branch runs.
            If chkLongCodeGunDrilling.CheckState = System.Windows.Forms.CheckState.Unchecked Then

                fraGunDrilling.Enabled = False
                chkGunLongCode.Enabled = False
                chkGunCannedCycle.Enabled = False

                chkGunCannedCycle.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkGunLongCode.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If

            ' Runs in both sub-cases, so the canned-cycle box is disabled whenever canned cycles
            ' are turned off.
            chkGunCannedCycle.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Turning on long-code gun drilling enables the shared frame and its boxes, including the
    ''' canned-cycle toggle that depends on it; turning it off clears and disables all of them.
    ''' </summary>
    Private Sub chkLongCodeGunDrilling_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLongCodeGunDrilling.CheckedChanged
        If eventSender.Checked Then
            txtHeaderCode.Text = ":ALLOW_GUN_DRILLING" & "=TRUE"
            fraGunDrilling.Enabled = True
            chkGunLongCode.Enabled = True
            chkGunCoolant.Enabled = True
            chkGunDrillingCannedCycles.Enabled = True
            ' GunDrillingCoolant is 1 after chkCoolantGunDrilling has been unchecked, so the gun
            ' coolant option is disabled again right after being enabled above while coolant
            ' support is off.
            If GunDrillingCoolant = 1 Then
                chkGunCoolant.Enabled = False
            End If
        End If
        If eventSender.Checked = False Then
            txtHeaderCode.Text = ":ALLOW_GUN_DRILLING" & "=FALSE"
            ' Unchecking the canned-cycle toggle runs its handler before the lines below, and that
            ' handler sees this box already unchecked and disables the frame and sub-options. If
            ' the toggle was checked, its handler also leaves
            ' :ALLOW_GUN_DRILLING_CANNED_CYCLE=FALSE as the header preview in place of the line
            ' written just above.
            chkGunDrillingCannedCycles.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkGunDrillingCannedCycles.Enabled = False
            fraGunDrilling.Enabled = False
            chkGunLongCode.Enabled = False

            chkGunCannedCycle.Enabled = False
            ' Disabling a box doesn't stop code from changing its state, so clearing these still
            ' raises their CheckedChanged events if they were checked.
            chkGunLongCode.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkGunCannedCycle.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub
    ''' <summary>
    ''' Two independent Ifs on the same late-bound value act as an if/else: exactly one of the two
    ''' lines is written on each change.
    ''' </summary>
    Private Sub chkLongCodeDrilling_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLongCodeDrilling.CheckedChanged
        If eventSender.Checked Then txtHeaderCode.Text = ":ALLOW_LONG_CODE_DRILLING_CYCLES" & "=TRUE"
        If eventSender.Checked = False Then txtHeaderCode.Text = ":ALLOW_LONG_CODE_DRILLING_CYCLES" & "=FALSE"
    End Sub
    ''' <summary>
    ''' Same pattern, for the LENGTH_DIAM_OFFSET_FROM_TOOL setting.
    ''' </summary>
    Private Sub chkLengthDiameterOffsets_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLengthDiameterOffsets.CheckedChanged
        If eventSender.Checked Then txtHeaderCode.Text = ":LENGTH_DIAM_OFFSET_FROM_TOOL" & "=TRUE"
        If eventSender.Checked = False Then txtHeaderCode.Text = ":LENGTH_DIAM_OFFSET_FROM_TOOL" & "=FALSE"
    End Sub
    ''' <summary>
    ''' The three rapid-plane choices are kept mutually exclusive by clearing the other two when one
    ''' becomes checked. The cleared controls' handlers then run but do nothing, because each acts
    ''' only when its own control is checked, so there is no recursion or extra preview text.
    ''' </summary>
    Private Sub optAsDefined_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAsDefined.CheckedChanged
        If eventSender.Checked Then
            optTLPStartZ.Checked = False
            optTLPSafeZ.Checked = False

            txtHeaderCode.Text = ":C: 3AXIS_RAPID_PLANE_TYPE" & "=AS_DEFINED"
        End If
    End Sub
    ''' <summary>
    ''' Mirrors optAsDefined: clear the other two, then show the TLP_START_Z value.
    ''' </summary>
    Private Sub optTLPStartZ_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTLPStartZ.CheckedChanged
        If eventSender.Checked Then
            optAsDefined.Checked = False
            optTLPSafeZ.Checked = False
            txtHeaderCode.Text = ":C: 3AXIS_RAPID_PLANE_TYPE" & "=TLP_START_Z"
        End If
    End Sub
    ''' <summary>
    ''' Third member of the same exclusive group, writing TLP_SAFE_Z.
    ''' </summary>
    Private Sub optTLPSafeZ_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTLPSafeZ.CheckedChanged
        If eventSender.Checked Then
            optAsDefined.Checked = False
            optTLPStartZ.Checked = False
            txtHeaderCode.Text = ":C: 3AXIS_RAPID_PLANE_TYPE" & "=TLP_SAFE_Z"
        End If
    End Sub
    ''' <summary>
    ''' Miscellaneous settings go to txtMiscCode rather than txtHeaderCode, and this key uses 1/0
    ''' rather than TRUE/FALSE, so the value format differs from key to key.
    ''' </summary>
    Private Sub chkRapidMovesDuring_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRapidMovesDuring.CheckedChanged
        If eventSender.Checked Then txtMiscCode.Text = ":C: RAPID_DURING" & "=1"
        If eventSender.Checked = False Then txtMiscCode.Text = ":C: RAPID_DURING" & "=0"
    End Sub
    ''' <summary>
    ''' The values run opposite to the box: checked writes SUPPORTING_CL_COOLANT=0 and sets
    ''' GunDrillingCoolant to 0, unchecked writes 1 and sets it to 1. chkLongCodeGunDrilling's
    ''' handler reads GunDrillingCoolant later, so the gun coolant option stays disabled when gun
    ''' drilling is re-enabled while this box is off.
    ''' </summary>
    Private Sub chkCoolantGunDrilling_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoolantGunDrilling.CheckedChanged
        If eventSender.Checked Then
            chkGunCoolant.Enabled = True
            txtMiscCode.Text = ":C: SUPPORTING_CL_COOLANT" & "=0"
            GunDrillingCoolant = 0
        End If
        If eventSender.Checked = False Then
            chkGunCoolant.Enabled = False
            txtMiscCode.Text = ":C: SUPPORTING_CL_COOLANT" & "=1"
            GunDrillingCoolant = 1
        End If
    End Sub
    ''' <summary>
    ''' Uses YES/NO values, alongside the TRUE/FALSE and 1/0 formats used by other keys in this
    ''' file.
    ''' </summary>
    Private Sub _chkMMisc_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _chkMMisc_1.CheckedChanged
        If eventSender.Checked Then txtMiscCode.Text = ":C: WORK_COORD_CONFIG" & "=YES"
        If eventSender.Checked = False Then txtMiscCode.Text = ":C: WORK_COORD_CONFIG" & "=NO"
    End Sub
    ''' <summary>
    ''' chkWorkSubCoordinates clears this box, and cmdPostOpSelect and cmdPostOpUnselect read it to
    ''' decide whether to touch the work-coordinate operation item.
    ''' </summary>
    Private Sub chkWorkCoordinate_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkWorkCoordinate.CheckedChanged
        If eventSender.Checked Then txtMiscCode.Text = ":C: WORK_COORDINATE_SUPPORT" & "=YES"
        If eventSender.Checked = False Then txtMiscCode.Text = ":C: WORK_COORDINATE_SUPPORT" & "=NO"
    End Sub
    ''' <summary>
    ''' When plain work-coordinate support is checked, checking this box unchecks it. That raises
    ''' chkWorkCoordinate's handler, which writes WORK_COORDINATE_SUPPORT=NO, and the next line
    ''' overwrites it so the preview ends on WORK_AND_SUB_SUPPORT=YES. Swapping those two lines
    ''' would leave the NO line showing.
    ''' </summary>
    Private Sub chkWorkSubCoordinates_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If eventSender.Checked Then chkWorkCoordinate.CheckState = System.Windows.Forms.CheckState.Unchecked
        If eventSender.Checked Then txtMiscCode.Text = ":C: WORK_AND_SUB_SUPPORT" & "=YES"
        If eventSender.Checked = False Then txtMiscCode.Text = ":C: WORK_AND_SUB_SUPPORT" & "=NO"
    End Sub
    ''' <summary>
    ''' The unconditional enable is overridden at once by the branch, so the frame ends enabled
    ''' exactly when the box is checked.
    ''' </summary>
    Private Sub chkMillOperSetup_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillOperSetup.CheckedChanged
        fraMillOperSetup.Enabled = True
        If eventSender.Checked Then
            fraMillOperSetup.Enabled = True
        Else
            fraMillOperSetup.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Selects the default post-operation items: both chkOperCW entries are checked and their
    ''' labels show M00 and M01. When mill operation setup is on, checking the abs/inc and coolant
    ''' boxes raises their handlers, and each rebuilds txtAttachCode.
    ''' </summary>
    Private Sub cmdPostOpSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPostOpSelect.Click
        chkOperCW(1).Checked = True
        lblProStop.Text = "M00"
        chkOperCW(2).Checked = True
        lblOptStop.Text = "M01"
        If chkMillOperSetup.Checked Then
            fraMillOperSetup.Enabled = True
            chkMillOperAbsInc.Checked = True
            chkMillOperCoolant.Checked = True
            ' Without work coordinate support, chkMillOperCoord is left as it was, so it is absent
            ' from the MILL_OPER_SETUP block unless it was already checked.
            If chkWorkCoordinate.Checked Then
                chkMillOperCoord.Enabled = True
                chkMillOperCoord.Checked = True
            End If
        Else
            fraMillOperSetup.Enabled = False
            ' Assigning 0 compiles because Option Strict is Off; 0 converts to False and clears
            ' the box just as False would.
            chkMillOperAbsInc.Checked = 0
            chkMillOperCoolant.Checked = 0
        End If
    End Sub
    ''' <summary>
    ''' Reverses cmdPostOpSelect: clears both chkOperCW entries, blanks the two labels, then clears
    ''' the mill operation items, and each cleared box rebuilds txtAttachCode through its own
    ''' handler.
    ''' </summary>
    Private Sub cmdPostOpUnselect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPostOpUnselect.Click
        chkOperCW(1).Checked = False
        lblProStop.Text = ""
        chkOperCW(2).Checked = 0
        lblOptStop.Text = ""
        If chkMillOperSetup.Checked Then
            fraMillOperSetup.Enabled = True
            chkMillOperAbsInc.Checked = 0
            chkMillOperCoolant.Checked = 0
            ' The work-coordinate item is cleared only when work coordinate support is on, the
            ' same case in which cmdPostOpSelect checks it.
            If chkWorkCoordinate.Checked Then
                chkMillOperCoord.Checked = 0
            End If
        Else
            fraMillOperSetup.Enabled = False
            chkMillOperAbsInc.Checked = 0
            chkMillOperCoolant.Checked = 0
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the full setup attribute block in txtSetupCode from every setup checkbox, not just
    ''' this one, so the text reflects the current set. Each checked item adds an ATTRLIST name and
    ''' an ATTRLISTDEF default taken from its text box, in the fixed order below, between a
    ''' five-line header and a three-line trailer.
    ''' </summary>
    Private Sub chkHeadLength_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkHeadLength.CheckedChanged
        ' The head length is reset to 0 in both branches, so toggling this box discards any value
        ' typed into txtHeadLength.
        If chkHeadLength.CheckState Then
            txtHeadLength.Text = "0"
        Else
            txtHeadLength.Text = "0"
        End If

        ' Setup is a form-level string shared with chkMaxArcDeviation's handler; it is reassigned
        ' from scratch here, so earlier contents never carry over.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' CheckState converts to Boolean: Unchecked (0) is False, while Checked and Indeterminate
        ' are both True, so an indeterminate box is included. Example: with only program number
        ' (default 1000) and head length checked, the block is the separator, the four ATTR header
        ' lines, ATTRLIST=program number, ATTRLISTDEF=1000, ATTRLIST=head length, ATTRLISTDEF=0,
        ' then ATTRUSED=1, ATTRDEFAULT=1 and ATTREND.
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            ' Text box contents are appended as typed; an empty box yields a bare ATTRLISTDEF=
            ' line.
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If chkSetupThick.CheckState Then
            Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
        End If
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        ' Read after this handler's reset, so the head length default here is 0 whenever the entry
        ' is included.
        If chkHeadLength.CheckState Then
            Setup = Setup & ":ATTRLIST=head length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
        End If
        If chkMaxArcDeviation.CheckState Then
            Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
        End If
        ' The trailer is added even when no item is checked, giving a header and trailer with no
        ' ATTRLIST entries at all.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The whole block replaces the text box contents; nothing is appended to earlier output.
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Builds the same setup block as chkHeadLength's handler, after resetting the max arc
    ''' deviation default to .001 in both branches. The item list and order match that handler, so
    ''' both produce identical text for the same checkbox state; editing one without the other would
    ''' make the output depend on which box was toggled last.
    ''' </summary>
    Private Sub chkMaxArcDeviation_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMaxArcDeviation.CheckedChanged
        If chkMaxArcDeviation.CheckState Then
            txtMaxArcDeviation.Text = ".001"
        Else
            txtMaxArcDeviation.Text = ".001"
        End If
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If chkProName.CheckState Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        If chkSetupMat.CheckState Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If chkSetupThick.CheckState Then
            Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
        End If
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If chkPartNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If chkPartName.CheckState Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If chkCustomerName.CheckState Then
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If chkProgrammer.CheckState Then
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If chkOperationNumber.CheckState Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        If chkHeadLength.CheckState Then
            Setup = Setup & ":ATTRLIST=head length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
        End If
        ' Read after the reset above, so this entry's default is .001 whenever it is included.
        If chkMaxArcDeviation.CheckState Then
            Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub
    ''' <summary>
    ''' Clicking the frame regenerates the MILL_OPER_SETUP block from the three option boxes, the
    ''' same text their own handlers produce. Items appear in the fixed order abs inc, work coord,
    ''' coolant whatever the click order. With only abs inc and coolant checked, the result is the
    ''' separator, :OPERID=MILL_OPER_SETUP, :OPERLIST=abs inc, :OPERLIST=coolant and :OPEREND.
    ''' </summary>
    Private Sub fraMillOperSetup_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraMillOperSetup.MouseClick
        ' Clearing first and then appending to Text each time means the block is rebuilt whole,
        ' never added after earlier output.
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=MILL_OPER_SETUP" & vbCrLf
        If chkMillOperAbsInc.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkMillOperCoord.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkMillOperCoolant.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Each of the three option handlers rebuilds the identical block, so the text reflects all
    ''' three boxes whichever one changes; boxes checked by cmdPostOpSelect reach here through
    ''' CheckedChanged.
    ''' </summary>
    Private Sub chkMillOperAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillOperAbsInc.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=MILL_OPER_SETUP" & vbCrLf
        If chkMillOperAbsInc.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkMillOperCoord.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkMillOperCoolant.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Same rebuild; the work coord line appears only while this box is checked, which
    ''' cmdPostOpSelect does only when work coordinate support is on.
    ''' </summary>
    Private Sub chkMillOperCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillOperCoord.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=MILL_OPER_SETUP" & vbCrLf
        If chkMillOperAbsInc.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkMillOperCoord.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkMillOperCoolant.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Same rebuild, triggered by the coolant item.
    ''' </summary>
    Private Sub chkMillOperCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMillOperCoolant.CheckedChanged
        txtAttachCode.Text = ""
        txtAttachCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPERID=MILL_OPER_SETUP" & vbCrLf
        If chkMillOperAbsInc.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkMillOperCoord.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkMillOperCoolant.Checked Then txtAttachCode.Text = txtAttachCode.Text & ":OPERLIST=coolant" & vbCrLf
        txtAttachCode.Text = txtAttachCode.Text & ":OPEREND" & vbCrLf
    End Sub
    Private Sub fraOperDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraOperDrill.Enter
    End Sub
    ''' <summary>
    ''' Rebuilds the gun-drilling operation block in txtDrillCode from all five gun option boxes, in
    ''' the fixed order abs inc, work coord, coolant, x tool change, y tool change. Assigning the
    ''' separator to Text rather than appending discards the previous block. Example: with work
    ''' coord and y tool change checked, the output is the separator, :OPERID=MILL_DRILLING,
    ''' :OPERSUB=GUN_DRILLING, :OPERLIST=work coord, :OPERLIST=y tool change and :OPEREND.
    ''' </summary>
    Private Sub chkGunAbsInc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunAbsInc.CheckedChanged
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=GUN_DRILLING" & vbCrLf
        ' CheckState is used as a Boolean here too, so an indeterminate box counts as checked.
        If chkGunAbsInc.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkGunWorkCoord.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkGunCoolant.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        If chkGunXToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkGunYToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Identical rebuild for the work coordinate box; the five handlers and the frame click all
    ''' produce the same text for the same state.
    ''' </summary>
    Private Sub chkGunWorkCoord_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunWorkCoord.CheckedChanged
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=GUN_DRILLING" & vbCrLf
        If chkGunAbsInc.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkGunWorkCoord.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkGunCoolant.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        If chkGunXToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkGunYToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' The gun-drilling handlers can disable this box, but a disabled box that is still checked
    ''' keeps adding its coolant line whenever the block is rebuilt.
    ''' </summary>
    Private Sub chkGunCoolant_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunCoolant.CheckedChanged
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=GUN_DRILLING" & vbCrLf
        If chkGunAbsInc.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkGunWorkCoord.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkGunCoolant.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        If chkGunXToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkGunYToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Same rebuild, triggered by the x tool change box.
    ''' </summary>
    Private Sub chkGunXToolChangePos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunXToolChangePos.CheckedChanged
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=GUN_DRILLING" & vbCrLf
        If chkGunAbsInc.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkGunWorkCoord.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkGunCoolant.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        If chkGunXToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkGunYToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Same rebuild, triggered by the y tool change box.
    ''' </summary>
    Private Sub chkGunYToolChangePos_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkGunYToolChangePos.CheckedChanged
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=GUN_DRILLING" & vbCrLf
        If chkGunAbsInc.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkGunWorkCoord.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkGunCoolant.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        If chkGunXToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkGunYToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
    End Sub
    ''' <summary>
    ''' Clicking the gun-drilling frame regenerates the block without changing any box, refreshing
    ''' txtDrillCode from the current state.
    ''' </summary>
    Private Sub fraGunDrilling_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraGunDrilling.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=GUN_DRILLING" & vbCrLf
        If chkGunAbsInc.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkGunWorkCoord.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkGunCoolant.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        If chkGunXToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkGunYToolChangePos.CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
    End Sub
End Class
