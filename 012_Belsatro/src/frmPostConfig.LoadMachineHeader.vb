' Turns the settings on this configuration form into the text of a post's machine attribute
' section and header commands. LoadMachine rebuilds the Machine string from scratch as a run of
' attribute blocks. Each block is opened by a dashed comment line and closed by :ATTREND; the
' first five blocks are always present and six more are added only for checked boxes. LoadHeader
' empties slots 1 to 50 of the Header array, then fills slots 1 to 38 from option buttons, check
' boxes, combo boxes and text boxes, one setting per slot. Both methods read the controls only at
' the moment they run, so they must be called again after the user changes the form for the text
' to reflect those changes.
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form
    Dim NO181 As String
    Dim NO360 As String
    Dim COORD As String
    Dim RADIAL As String
    Dim CENTER As String
    Private Post As String

    ''' <summary>
    ''' Setting Machine to an empty string first means repeated calls replace the previous text
    ''' instead of appending a second copy of every block. Blocks are written in a fixed order:
    ''' machine name, controller type, Z home, C home and traverse rate, then the optional blocks in
    ''' the order of the If statements below.
    ''' </summary>
    Sub LoadMachine()
        Machine = ""
        Machine = Machine & "*----------------------------------------------------------" & vbCrLf
        Machine = Machine & "* Define Machine attributes" & vbCrLf
        Machine = Machine & "*----------------------------------------------------------" & vbCrLf

        Machine = Machine & ":ATTRNAME=MACHINE NAME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=60" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Machine Name" & vbCrLf
        ' The text box value is copied verbatim after the equals sign, with no trimming or
        ' checking. An empty box yields the line ':ATTRDEFAULT=', and a box holding Lathe 1 yields
        ' ':ATTRDEFAULT=Lathe 1'. The same holds for every default below that is taken from a text
        ' box.
        Machine = Machine & ":ATTRDEFAULT=" & txtMachineName.Text & vbCrLf
        Machine = Machine & ":CODETYPE=FORMAT" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_BEF=|(|MACHINE=" & vbCrLf
        Machine = Machine & ":WORD_ADDRESS_AFT=|)" & vbCrLf
        Machine = Machine & ":LEFT_PLACES=0" & vbCrLf
        Machine = Machine & ":RIGHT_PLACES=0" & vbCrLf
        Machine = Machine & ":UNITFLAG=NON_CONVERT" & vbCrLf
        Machine = Machine & ":ATTRUSED=1" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' Each later block is preceded by its own dashed line starting with '*' and ends with
        ' :ATTREND, so those two lines bound one attribute.
        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=CONTROLLER TYPE" & vbCrLf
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
        ' The two home blocks are shorter than the character blocks: they carry no CODETYPE, word
        ' address, places, UNITFLAG or ATTRUSED lines. Their defaults are fixed at 20 and 0 rather
        ' than taken from the form.
        Machine = Machine & ":ATTRNAME=MILL Z HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Z Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=20" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=MILL C HOME" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=3" & vbCrLf
        Machine = Machine & ":ATTRSHORT=C Home" & vbCrLf
        Machine = Machine & ":ATTRDEFAULT=0" & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        Machine = Machine & "*-----------------------------------" & vbCrLf
        Machine = Machine & ":ATTRNAME=TRAVERSE RATE" & vbCrLf
        Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
        Machine = Machine & ":ATTRVTYPE=DECIMAL" & vbCrLf
        Machine = Machine & ":ATTRSEL=N" & vbCrLf
        Machine = Machine & ":ATTRINLEN=10" & vbCrLf
        Machine = Machine & ":ATTRSHORT=Traverse Rate" & vbCrLf
        ' Unlike the home values, the traverse rate default comes from the form even though the
        ' block is typed DECIMAL, so whatever the box holds is written as it stands.
        Machine = Machine & ":ATTRDEFAULT=" & txtTraverse.Text & vbCrLf
        Machine = Machine & ":ATTREND" & vbCrLf

        ' Each optional block is appended only when its check box state is exactly Checked. An
        ' unchecked or Indeterminate box leaves the whole block out of Machine.
        If chkSysLicense.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS LICENSE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
            Machine = Machine & ":ATTRSHORT=System License Number" & vbCrLf
            ' Neither license block takes a value from the form, so its default line is written
            ' with nothing after the equals sign.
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

        If chkLicenseExperationDate.CheckState = CheckState.Checked Then
            Machine = Machine & "*-----------------------------------" & vbCrLf
            Machine = Machine & ":ATTRNAME=SYS EXPIRATION DATE" & vbCrLf
            Machine = Machine & ":ATTRTYPE=DESCRIPTOR" & vbCrLf
            Machine = Machine & ":ATTRVTYPE=CHARACTER" & vbCrLf
            Machine = Machine & ":ATTRSEL=N" & vbCrLf
            Machine = Machine & ":ATTRINLEN=60" & vbCrLf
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
            ' The blocks from here on add a :VAR line and :ATTRSPACES=YES, which the earlier
            ' blocks lack. Each VAR value is written exactly as spelled, with a space in the two
            ' version blocks and an underscore in the two library blocks.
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
    End Sub

    ''' <summary>
    ''' Fills Header one setting per slot, so each setting always lands at the same index. Header
    ''' must accept index 50, or the clearing loop fails before anything is written.
    ''' </summary>
    Sub LoadHeader()
        Dim q As Integer = 1

        ' Clearing first is required because slot 1's system line and slots 31 to 36 are assigned
        ' only when a matching control is selected, and slots 39 to 50 are never assigned here.
        ' Without this loop those slots would keep text from an earlier call.
        For q = 1 To 50
            Header(q) = ""
        Next

        ' These tests are not exclusive, so if more than one option were checked, the last one
        ' tested would win. The 4, 6 and 8 axis choices all produce the same LATHE4AX system line.
        If Me.opt2Axis.Checked = True Then Header(1) = ":SYSTEM=LATHE/MILL" & vbCrLf
        If Me.opt4Axis.Checked = True Then Header(1) = ":SYSTEM=LATHE4AX/MILL" & vbCrLf
        If Me.opt6Axis.Checked = True Then Header(1) = ":SYSTEM=LATHE4AX/MILL" & vbCrLf
        If Me.opt8Axis.Checked = True Then Header(1) = ":SYSTEM=LATHE4AX/MILL" & vbCrLf

        ' The banner is appended to whatever system line was chosen. Slot 1 therefore holds four
        ' lines when an axis option is checked and only the three banner lines when none is.
        Header(1) = Header(1) & "*-----------------------------" & vbCrLf
        Header(1) = Header(1) & "*  Post Header Commands" & vbCrLf
        Header(1) = Header(1) & "*-----------------------------" & vbCrLf

        ' These three tests use CheckState directly as a Boolean: Unchecked converts to False,
        ' while Checked and Indeterminate both convert to True. That matches the Checked property
        ' used from slot 5 on, which is also True for Indeterminate.
        If Me.chkNumLeadingFormat.CheckState Then
            Header(2) = ":LEADING=TRUE" & vbCrLf
        Else
            Header(2) = ":LEADING=FALSE" & vbCrLf
        End If
        If Me.chkNumTrailingFormat.CheckState Then
            Header(3) = ":TRAILING=TRUE" & vbCrLf
        Else
            Header(3) = ":TRAILING=FALSE" & vbCrLf
        End If
        If Me.chkNumDecimalFormat.CheckState Then
            Header(4) = ":DECIMAL=TRUE" & vbCrLf
        Else
            Header(4) = ":DECIMAL=FALSE" & vbCrLf
        End If

        If Me.chkIntLeadingFormat.Checked Then
            Header(5) = ":INT_LEADING=TRUE" & vbCrLf
        Else
            Header(5) = ":INT_LEADING=FALSE" & vbCrLf
        End If
        If Me.chkIntTrailingFormat.Checked Then
            Header(6) = ":INT_TRAILING=TRUE" & vbCrLf
        Else
            Header(6) = ":INT_TRAILING=FALSE" & vbCrLf
        End If

        ' Combo box text is copied as shown, with no check that it is a number. A choice of 4
        ' gives ':G_LEFT_PLACES=4', and an empty combo gives ':G_LEFT_PLACES=' with nothing after
        ' it.
        Header(7) = ":G_LEFT_PLACES=" & Me.cboLeftPlaces.Text & vbCrLf
        Header(8) = ":G_RIGHT_PLACES=" & Me.cboRightPlaces.Text & vbCrLf
        Header(9) = ":G_INT_LEFT_PLACES=" & Me.cboIntLeftPlaces.Text & vbCrLf
        Header(10) = ":METRIC_SHIFT=" & Me.cboMetric.Text & vbCrLf

        ' Slot 11 starts at CENTER so that it has a value even when neither arc option is checked.
        ' The radial test runs last and therefore decides when it is checked.
        Header(11) = ":ARCS=CENTER" & vbCrLf
        If Me.optArcCenter.Checked = True Then Header(11) = ":ARCS=CENTER" & vbCrLf
        If Me.optArcRadial.Checked = True Then Header(11) = ":ARCS=RADIAL" & vbCrLf

        ' Slot 12 defaults to FALSE, and each checked option overwrites it, so the last checked
        ' option in this list decides. For example, optQuad180 alone gives ':QUAD=NO181', and
        ' optQuad360 gives the same FALSE as the default.
        Header(12) = ":QUAD=FALSE" & vbCrLf
        If Me.optQuad90.Checked = True Then Header(12) = ":QUAD=TRUE" & vbCrLf
        If Me.optQuad180.Checked = True Then Header(12) = ":QUAD=NO181" & vbCrLf
        If Me.optQuad359.Checked = True Then Header(12) = ":QUAD=NO360" & vbCrLf
        If Me.optQuad360.Checked = True Then Header(12) = ":QUAD=FALSE" & vbCrLf
        If Me.optQuadLines.Checked = True Then Header(12) = ":QUAD=COORD" & vbCrLf

        Header(13) = ":MAXIMUM_LINE=100" & vbCrLf
        ' An empty box keeps the default of 100. Any other text, even a single space, replaces the
        ' default verbatim, so 250 typed in the box yields ':MAXIMUM_LINE=250'.
        If Me.txtMaxLine.Text <> "" Then Header(13) = ":MAXIMUM_LINE=" & Me.txtMaxLine.Text & vbCrLf

        If Me.chkDualSpindle.Checked Then
            Header(14) = ":DUAL_SPINDLE=TRUE" & vbCrLf
        Else
            Header(14) = ":DUAL_SPINDLE=FALSE" & vbCrLf
        End If

        If Me.chkSortByTurret.Checked Then
            Header(15) = ":SORT_BY_TURRET=TRUE" & vbCrLf
        Else
            Header(15) = ":SORT_BY_TURRET=FALSE" & vbCrLf
        End If

        If Me.chkSpaces.Checked Then
            Header(16) = ":SPACE=TRUE" & vbCrLf
        Else
            Header(16) = ":SPACE=FALSE" & vbCrLf
        End If

        If Me.chkGenericPost.Checked Then
            Header(17) = ":GENERIC_POST=TRUE" & vbCrLf
        Else
            Header(17) = ":GENERIC_POST=FALSE" & vbCrLf
        End If

        If Me.chkNoSetFile.Checked Then
            Header(18) = ":NO_SET_FILE=TRUE" & vbCrLf
        Else
            Header(18) = ":NO_SET_FILE=FALSE" & vbCrLf
        End If

        If Me.chkAllowBaxisOffsetRear.Checked Then
            Header(19) = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE" & vbCrLf
        Else
            Header(19) = ":ALLOW_B_AXIS_OFFSET_REAR=FALSE" & vbCrLf
        End If

        If Me.chkTurnBaxisSimultaneus.Checked = True Then
            Header(20) = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=TRUE" & vbCrLf
        Else
            Header(20) = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=FALSE" & vbCrLf
        End If

        If Me.chkAllowPartMAXRPM.Checked Then
            Header(21) = ":ALLOW_PART_MAX_RPM=TRUE" & vbCrLf
        Else
            Header(21) = ":ALLOW_PART_MAX_RPM=FALSE" & vbCrLf
        End If

        If Me.chkAllowMAXRPMOper.Checked Then
            Header(22) = ":ALLOW_MAX_RPM_BY_OPER=TRUE" & vbCrLf
        Else
            Header(22) = ":ALLOW_MAX_RPM_BY_OPER=FALSE" & vbCrLf
        End If

        If Me.chkAllowFirstFeedSyncCannedCycle.Checked Then
            Header(23) = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE" & vbCrLf
        Else
            Header(23) = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=FALSE" & vbCrLf
        End If

        If Me.chkLiveYaxis.Checked Then
            Header(24) = ":LIVE_Y_AXIS=TRUE" & vbCrLf
        Else
            Header(24) = ":LIVE_Y_AXIS=FALSE" & vbCrLf
        End If

        If Me.chkMillAdvancedEntryRetract.Checked Then
            Header(25) = ":MILL_ADVANCED_ENTRY_RETRACT=TRUE" & vbCrLf
        Else
            Header(25) = ":MILL_ADVANCED_ENTRY_RETRACT=FALSE" & vbCrLf
        End If

        If Me.chkGunDrilling.Checked Then
            Header(26) = ":ALLOW_GUN_DRILLING=TRUE" & vbCrLf
        Else
            Header(26) = ":ALLOW_GUN_DRILLING=FALSE" & vbCrLf
        End If

        If Me.chkGunDrillingCannedCycle.Checked Then
            Header(27) = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=TRUE" & vbCrLf
        Else
            Header(27) = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=FALSE" & vbCrLf
        End If

        If Me.chkLongCodeDrilling.Checked Then
            Header(28) = ":ALLOW_LONG_CODE_DRILLING_CYCLES=TRUE" & vbCrLf
        Else
            Header(28) = ":ALLOW_LONG_CODE_DRILLING_CYCLES=FALSE" & vbCrLf
        End If

        If Me.chkODCylindrical.Checked Then
            Header(29) = ":MILL_OD_CYLINDRICAL=TRUE" & vbCrLf
        Else
            Header(29) = ":MILL_OD_CYLINDRICAL=FALSE" & vbCrLf
        End If

        If Me.chkFacePolar.Checked Then
            Header(30) = ":MILL_FACE_POLAR=TRUE" & vbCrLf
        Else
            Header(30) = ":MILL_FACE_POLAR=FALSE" & vbCrLf
        End If

        ' Slots 31 to 36 are set only when the combo's selected item equals one of the listed
        ' strings. With no selection or any other item, the slot keeps the empty string from the
        ' clearing loop and holds no line at all.
        If cboODMill.SelectedItem = "Fixed" Then Header(31) = ":OD_MILL=FIXED" & vbCrLf
        If cboODMill.SelectedItem = "Free" Then Header(31) = ":OD_MILL=FREE" & vbCrLf
        If cboODMill.SelectedItem = "Both" Then Header(31) = ":OD_MILL=BOTH" & vbCrLf

        If cboODDrill.SelectedItem = "Fixed" Then Header(32) = ":OD_DRILL=FIXED" & vbCrLf
        If cboODDrill.SelectedItem = "Free" Then Header(32) = ":OD_DRILL=FREE" & vbCrLf
        If cboODDrill.SelectedItem = "Both" Then Header(32) = ":OD_DRILL=BOTH" & vbCrLf

        If cboODArc.SelectedItem = "Fixed" Then Header(33) = ":OD_ARC=FIXED" & vbCrLf
        If cboODArc.SelectedItem = "Free" Then Header(33) = ":OD_ARC=FREE" & vbCrLf
        If cboODArc.SelectedItem = "Both" Then Header(33) = ":OD_ARC=BOTH" & vbCrLf

        If cboFaceMill.SelectedItem = "Fixed" Then Header(34) = ":FACE_MILL=FIXED" & vbCrLf
        If cboFaceMill.SelectedItem = "Free" Then Header(34) = ":FACE_MILL=FREE" & vbCrLf
        If cboFaceMill.SelectedItem = "Both" Then Header(34) = ":FACE_MILL=BOTH" & vbCrLf
        ' Only the face mill setting has a fourth choice, and its display text X Plus Only maps to
        ' the value FIXED_OR_X+_ONLY rather than to a copy of the text.
        If cboFaceMill.SelectedItem = "X Plus Only" Then Header(34) = ":FACE_MILL=FIXED_OR_X+_ONLY" & vbCrLf

        If cboFaceDrill.SelectedItem = "Fixed" Then Header(35) = ":FACE_DRILL=FIXED" & vbCrLf
        If cboFaceDrill.SelectedItem = "Free" Then Header(35) = ":FACE_DRILL=FREE" & vbCrLf
        If cboFaceDrill.SelectedItem = "Both" Then Header(35) = ":FACE_DRILL=BOTH" & vbCrLf

        If cboFaceArc.SelectedItem = "Fixed" Then Header(36) = ":FACE_ARC=FIXED" & vbCrLf
        If cboFaceArc.SelectedItem = "Free" Then Header(36) = ":FACE_ARC=FREE" & vbCrLf
        If cboFaceArc.SelectedItem = "Both" Then Header(36) = ":FACE_ARC=BOTH" & vbCrLf

        ' Slot 37 is a constant; no control on the form changes it.
        Header(37) = ":SINGLE_Y_AXIS_DIRECTION=TRUE" & vbCrLf

        ' Probing fills the last assigned slot, so slots 39 to 50 remain empty strings after every
        ' call.
        If Me.chkProbing.Checked Then
            Header(38) = ":ALLOW_PROBING=TRUE" & vbCrLf
        Else
            Header(38) = ":ALLOW_PROBING=FALSE" & vbCrLf
        End If

    End Sub
End Class
