Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Insert Header"

    ''' <summary>
    ''' Reads the post configuration named by PostName into the settings controls, then collects the
    ''' custom setup questions into SetupQuestion.
    ''' </summary>
    Sub InsertHeader()
        ' Every scan below compares lines against PostActual entries, and the setup block uses
        ' IgnoredSetup. Both must be filled before the first scan.
        Call LoadPostActual()
        Call LoadMillPostActual()
        Call IgnoreSections()
        Call Ignored_Setup()

        ' These tag values are appended to PostActual keys to build the exact lines searched for
        ' below.
        TemplateTag = "TRUE"
        FileTag = "FALSE"
        _cachedPostText = "YES"
        _pendingText = "NO"
        NO181 = "NO181"
        NO360 = "NO360"
        COORD = "COORD"
        RADIAL = "RADIAL"
        CENTER = "CENTER"

        ' A library line starting with this character is skipped by the library scan.
        StarSection = "*"
        AttachQuestion = ""
        SetupQuestion = ""

        Dim count As Integer
        Dim length As Object
        Dim i As Integer
        Dim NP, FS As String
        Dim FS2 As String = ""
        Dim postLength, lineLength As Short
        Dim isNewQuestion As Short
1:

        ' Each option reopens the file with handle 1 and closes it again, so every search starts
        ' at the top. Handle 1 must not already be open when this method runs.
        FileOpen(1, PostName, OpenMode.Input)
        chkSignXFront.Enabled = False
        ' The first SYSTEM line found decides the result. LATHE forces the two-axis button,
        ' LATHE4AX only enables chkSignXFront, and with neither the axis buttons keep their
        ' current state.
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":SYSTEM=LATHE" Then
                opt2Axis.Checked = True
                opt4Axis.Checked = False
                opt6Axis.Checked = False
                opt8Axis.Checked = False
                Exit Do
            ElseIf Section = ":SYSTEM=LATHE4AX" Then
                chkSignXFront.Enabled = True
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkNumLeadingFormat.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            ' Keys are matched as whole lines, formed from the PostActual entry followed by the
            ' tag text, e.g. PostActual(4) & "TRUE". A line with trailing spaces does not match.
            If Section = PostActual(4) & TemplateTag Then
                chkNumLeadingFormat.CheckState = CheckState.Checked
                Exit Do
            ElseIf Section = PostActual(4) & FileTag Then
                chkNumLeadingFormat.CheckState = CheckState.Unchecked
                Exit Do
            End If
        Loop
        FileClose(1)
200:
        FileOpen(1, PostName, OpenMode.Input)
        chkNumTrailingFormat.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(5) & TemplateTag Then
                chkNumTrailingFormat.CheckState = CheckState.Checked
                Exit Do
            ElseIf Section = PostActual(5) & FileTag Then
                chkNumTrailingFormat.CheckState = CheckState.Unchecked
                Exit Do
            End If
        Loop
        FileClose(1)
201:
        FileOpen(1, PostName, OpenMode.Input)
        chkNumDecimalFormat.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(6) & TemplateTag Then
                chkNumDecimalFormat.CheckState = CheckState.Checked
                Exit Do
            ElseIf Section = PostActual(6) & FileTag Then
                chkNumDecimalFormat.CheckState = CheckState.Unchecked
                Exit Do
            End If
        Loop
        FileClose(1)

2:
        FileOpen(1, PostName, OpenMode.Input)
        ' Default is the 90 option. FileTag "FALSE" selects the 360 option, NO181 selects 180,
        ' NO360 selects 359, and COORD selects lines.
        optQuad90.Checked = True
        optQuad180.Checked = False
        optQuad359.Checked = False
        optQuad360.Checked = False
        optQuadLines.Checked = False
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(7) & TemplateTag Then
                optQuad90.Checked = True
                optQuad180.Checked = False
                optQuad359.Checked = False
                optQuad360.Checked = False
                optQuadLines.Checked = False
                Exit Do
            ElseIf Section = PostActual(7) & NO181 Then
                optQuad90.Checked = False
                optQuad180.Checked = True
                optQuad359.Checked = False
                optQuad360.Checked = False
                optQuadLines.Checked = False
                Exit Do
            ElseIf Section = PostActual(7) & NO360 Then
                optQuad90.Checked = False
                optQuad180.Checked = False
                optQuad359.Checked = True
                optQuad360.Checked = False
                optQuadLines.Checked = False
                Exit Do
            ElseIf Section = PostActual(7) & FileTag Then
                optQuad90.Checked = False
                optQuad180.Checked = False
                optQuad359.Checked = False
                optQuad360.Checked = True
                optQuadLines.Checked = False
                Exit Do
            ElseIf Section = PostActual(7) & COORD Then
                optQuad90.Checked = False
                optQuad180.Checked = False
                optQuad359.Checked = False
                optQuad360.Checked = False
                optQuadLines.Checked = True
                Exit Do
            End If
        Loop
        FileClose(1)
221:
        FileOpen(1, PostName, OpenMode.Input)
        ' Unlike most flags, spaces default to checked, so only an explicit FALSE line clears the
        ' box.
        chkSpaces.CheckState = CheckState.Checked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(8) & TemplateTag Then
                chkSpaces.CheckState = CheckState.Checked
                Exit Do
            ElseIf Section = PostActual(8) & FileTag Then
                chkSpaces.CheckState = CheckState.Unchecked
                Exit Do
            End If
        Loop
        FileClose(1)
222:
        FileOpen(1, PostName, OpenMode.Input)
        ' Arc output defaults to center mode when neither CENTER nor RADIAL is found.
        optArcCenter.Checked = True
        optArcRadial.Checked = False
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(9) & CENTER Then
                optArcCenter.Checked = True
                optArcRadial.Checked = False
                Exit Do
            ElseIf Section = PostActual(9) & RADIAL Then
                optArcCenter.Checked = False
                optArcRadial.Checked = True
                Exit Do
            End If
        Loop
        FileClose(1)
223:
4:
        FileOpen(1, PostName, OpenMode.Input)
        ' Default digit used when no metric line exists. The value is assigned as a number and
        ' shown as its text.
        cboMetric.Text = 1
        Do Until EOF(1)
            Section = LineInput(1)
            ' Unlike the exact line checks, any line that merely contains the key matches. Only
            ' the last character is kept, so a two-digit value such as 10 reads as 0.
            If InStr(Section, PostActual(10)) <> 0 Then
                cboMetric.Text = Microsoft.VisualBasic.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)
224:
        FileOpen(1, PostName, OpenMode.Input)
        cboLeftPlaces.Text = 3
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(11)) <> 0 Then
                cboLeftPlaces.Text = Microsoft.VisualBasic.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)
225:
        FileOpen(1, PostName, OpenMode.Input)
        cboRightPlaces.Text = 4
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(12)) <> 0 Then
                cboRightPlaces.Text = Microsoft.VisualBasic.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)
226:
        FileOpen(1, PostName, OpenMode.Input)
        cboIntLeftPlaces.Text = 2
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(13)) <> 0 Then
                cboIntLeftPlaces.Text = Microsoft.VisualBasic.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)

227:
        FileOpen(1, PostName, OpenMode.Input)
        chkIntLeadingFormat.CheckState = CheckState.Checked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(14) & TemplateTag Then
                chkIntLeadingFormat.CheckState = CheckState.Checked
                Exit Do
            ElseIf Section = PostActual(14) & FileTag Then
                chkIntLeadingFormat.CheckState = CheckState.Unchecked
                Exit Do
            End If
        Loop
        FileClose(1)
228:
        FileOpen(1, PostName, OpenMode.Input)
        chkIntTrailingFormat.CheckState = CheckState.Checked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(15) & TemplateTag Then
                chkIntTrailingFormat.CheckState = CheckState.Checked
                Exit Do
            ElseIf Section = PostActual(15) & FileTag Then
                chkIntTrailingFormat.CheckState = CheckState.Unchecked
                Exit Do
            End If
        Loop
        FileClose(1)
229:
        FileOpen(1, PostName, OpenMode.Input)
        ' First of two scans for dual spindle. This one also sets whether the mill-turn setup
        ' frame is enabled.
        chkDualSpindle.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(16) & TemplateTag Then
                chkDualSpindle.CheckState = CheckState.Checked
                fraMillTurnSetupOperations.Enabled = True
                Exit Do
            ElseIf Section = PostActual(16) & FileTag Then
                chkDualSpindle.CheckState = CheckState.Unchecked
                fraMillTurnSetupOperations.Enabled = False
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtMaxLine.Text = "100"
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(20)) <> 0 Then
                ' Takes at most three characters from column 15, so only values up to 999 fit.
                ' Text past that is dropped, and an empty result is replaced below.
                txtMaxLine.Text = Mid(Section, 15, 3)
                Exit Do
            End If
        Loop
        If txtMaxLine.Text = "" Then
            txtMaxLine.Text = "100"
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtMachineName.Text = "MORI SEIKI"
        Do Until EOF(1)
            Section = LineInput(1)
            ' For an attribute block, the value sits six lines below the name line. The six reads
            ' step over those lines, and the seventh line read holds the value.
            If Section = PostActual(25) Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                ' The value starts at column 14 and runs to the end of the line. For example, a
                ' 20-character line gives 7 characters. Lines shorter than 13 characters give a
                ' negative length, which Mid rejects with an exception.
                CharCount = Len(Section) - 13
                txtMachineName.Text = Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        ' An empty value, whether from a found line with nothing after column 13 or otherwise,
        ' falls back to the default shown.
        If txtMachineName.Text = "" Then
            txtMachineName.Text = "MORI SEIKI"
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtController.Text = "ZENRONEX 6T"
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(26) Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtController.Text = Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        If txtController.Text = "" Then
            txtController.Text = "ZENRONEX 6T"
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtTraverse.Text = "250"
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(28) Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtTraverse.Text = Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        If txtTraverse.Text = "" Then
            txtTraverse.Text = "250"
        End If
        FileClose(1)
        '-----------------------------------------------------------------
119:
        FileOpen(1, PostName, OpenMode.Input)
        txtCAMWorksVersion.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=CAMWORKS VERSION" Then
                Section = LineInput(1)   'Change for 6T2015
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtCAMWorksVersion.Text = Mid(Section, 14, CharCount)
                chkCAMWorksVersion.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        ' A missing attribute disables the text box. When it is found, the box's enabled state is
        ' left as it was and the checkbox is set.
        If txtCAMWorksVersion.Text = "" Then
            txtCAMWorksVersion.Enabled = False
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtCAMWorksVersionDate.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=VERSION DATE" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtCAMWorksVersionDate.Text = Mid(Section, 14, CharCount)
                chkCAMWorksVersionDate.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        If txtCAMWorksVersionDate.Text = "" Then
            txtCAMWorksVersionDate.Enabled = False
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        txtLibraryVersion.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=LIBRARY VERSION" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtLibraryVersion.Text = Mid(Section, 14, CharCount)
                chkLibraryVersion.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        If txtLibraryVersion.Text = "" Then
            txtLibraryVersion.Enabled = False
        End If
        FileClose(1)
        '--------------------
31:
        FileOpen(1, PostName, OpenMode.Input)
        txtLibrarySubVersion.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=LIBRARY SUBVERSION" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtLibrarySubVersion.Text = Mid(Section, 14, CharCount)
                chkLibrarySubVersion.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        If txtLibrarySubVersion.Text = "" Then
            txtLibrarySubVersion.Enabled = False
        End If
        FileClose(1)
        '-----------------------------------
        FileOpen(1, PostName, OpenMode.Input)

        Do Until EOF(1)
            Section = LineInput(1)
            ' Only the presence of this attribute is recorded; the six following lines are stepped
            ' over and no value is kept.
            If Section = ":ATTRNAME=SYS LICENSE" Then
                Section = LineInput(1)   'Change for 6T2015
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)

                CharCount = Len(Section) - 13
                chkSysLicense.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        '-------------------------------------------

        FileOpen(1, PostName, OpenMode.Input)

        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=SYS EXPIRATION DATE" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                chkLicenseExperationDate.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        ' This scan resets chkDualSpindle and decides its final state, overriding the
        ' PostActual(16) scan above. fraMillTurnSetupOperations keeps only what that earlier scan
        ' set.
        chkDualSpindle.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":DUAL_SPINDLE=TRUE" Then
                chkDualSpindle.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        chkSortByTurret.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":SORT_BY_TURRET=TRUE" Then
                chkSortByTurret.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

202:
        FileOpen(1, PostName, OpenMode.Input)
        chkAllowFirstFeedSyncCannedCycle.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE" Then
                chkAllowFirstFeedSyncCannedCycle.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

203:
        FileOpen(1, PostName, OpenMode.Input)
        chkAllowBaxisOffsetRear.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE" Then
                chkAllowBaxisOffsetRear.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

204:
        FileOpen(1, PostName, OpenMode.Input)
        chkAllowPartMAXRPM.CheckState = CheckState.Unchecked
        ' Both dependent max-RPM boxes start disabled. Either this flag or ALLOW_MAX_RPM_BY_OPER
        ' below enables them, and both scans must run before the modal and tool-change checks that
        ' test Enabled.
        chkOperMaxRPMModal.Enabled = False
        chkForceMaxRPMPerToolChange.Enabled = False
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_PART_MAX_RPM=TRUE" Then
                chkAllowPartMAXRPM.CheckState = CheckState.Checked
                chkOperMaxRPMModal.Enabled = True
                chkForceMaxRPMPerToolChange.Enabled = True
                Exit Do
            End If
        Loop
        FileClose(1)
205:
        FileOpen(1, PostName, OpenMode.Input)
        chkAllowMAXRPMOper.CheckState = CheckState.Unchecked
        chkAllowMAXRPMOper.Enabled = False
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_MAX_RPM_BY_OPER=TRUE" Then
                chkAllowMAXRPMOper.CheckState = CheckState.Checked
                chkAllowMAXRPMOper.Enabled = True
                chkOperMaxRPMModal.Enabled = True
                chkForceMaxRPMPerToolChange.Enabled = True
                Exit Do
            End If
        Loop
        FileClose(1)

        ' The modal setting is looked up only when one of the max-RPM options enabled this box;
        ' otherwise its checked state is left as it was.
        If chkOperMaxRPMModal.Enabled = True Then
            chkOperMaxRPMModal.Checked = False
            FileOpen(1, PostName, OpenMode.Input)
            Do Until EOF(1)
                Section = LineInput(1)
                lineLength = Len(Section)
                ' The key is compared from column 5, after four characters of any kind. A line
                ' needs 21 characters to hold it, and shorter lines past the length guard just
                ' return a shorter piece that fails to match.
                If lineLength > 17 Then
                    If Mid(Section, 5, 17) = "S_RPM_CAP_MODAL=1" Then
                        chkOperMaxRPMModal.Checked = True
                        Exit Do
                    End If
                End If
            Loop
            FileClose(1)
        End If

        If chkForceMaxRPMPerToolChange.Enabled = True Then
            chkForceMaxRPMPerToolChange.Checked = False
            FileOpen(1, PostName, OpenMode.Input)
            Do Until EOF(1)
                Section = LineInput(1)
                lineLength = Len(Section)
                If lineLength > 25 Then
                    ' Same layout as the modal check: 25 characters from column 5, so a matching
                    ' line is at least 29 characters long.
                    If Mid(Section, 5, 25) = "FORCE_RPM_MAX_EACH_TOOL=1" Then
                        chkForceMaxRPMPerToolChange.Checked = True
                        Exit Do
                    End If
                End If
            Loop
            FileClose(1)
        End If


        FileOpen(1, PostName, OpenMode.Input)
        chkNoSetFile.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":GENERIC_POST=TRUE" Then
                chkNoSetFile.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkLiveYaxis.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":LIVE_Y_AXIS=TRUE" Then
                chkLiveYaxis.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        chkODCylindrical.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":MILL_OD_CYLINDRICAL=TRUE" Then
                chkODCylindrical.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        chkFacePolar.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":MILL_FACE_POLAR=TRUE" Then
                chkFacePolar.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        chkMillAdvancedEntryRetract.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":MILL_ADVANCED_ENTRY_RETRACT=TRUE" Then
                chkMillAdvancedEntryRetract.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        ' Gun drilling turns on both gun checkboxes together; without the flag both are cleared.
        chkGunDrilling.CheckState = CheckState.Unchecked
        chkGunLongCode.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_GUN_DRILLING=TRUE" Then
                chkGunDrilling.CheckState = CheckState.Checked
                chkGunLongCode.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        chkGunDrillingCannedCycle.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=TRUE" Then
                chkGunDrillingCannedCycle.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        chkLongCodeDrilling.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_LONG_CODE_DRILLING_CYCLES=TRUE" Then
                chkLongCodeDrilling.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

414:
        FileOpen(1, PostName, OpenMode.Input)
        chkTurnBaxisSimultaneus.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=TRUE" Then
                chkTurnBaxisSimultaneus.CheckState = CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        ' ProbeLoaded is reset first so it is 1 only when ALLOW_PROBING=TRUE is found in this
        ' file.
        ProbeLoaded = 0
        FileOpen(1, PostName, OpenMode.Input)
        chkProbing.CheckState = CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_PROBING=TRUE" Then
                chkProbing.CheckState = CheckState.Checked
                ProbeLoaded = 1
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' FIXED, FREE and BOTH map to indexes 0, 1 and 2; no match leaves index 0.
        cboODMill.SelectedIndex = 0
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OD_MILL=FIXED" Then
                cboODMill.SelectedIndex = 0
                Exit Do
            ElseIf Section = ":OD_MILL=FREE" Then
                cboODMill.SelectedIndex = 1
                Exit Do
            ElseIf Section = ":OD_MILL=BOTH" Then
                cboODMill.SelectedIndex = 2
                Exit Do
            End If
        Loop
        FileClose(1)
232:
        FileOpen(1, PostName, OpenMode.Input)
        cboODDrill.SelectedIndex = 0
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OD_DRILL=FIXED" Then
                cboODDrill.SelectedIndex = 0
                Exit Do
            ElseIf Section = ":OD_DRILL=FREE" Then
                cboODDrill.SelectedIndex = 1
                Exit Do
            ElseIf Section = ":OD_DRILL=BOTH" Then
                cboODDrill.SelectedIndex = 2
                Exit Do
            End If
        Loop
        FileClose(1)
233:
        FileOpen(1, PostName, OpenMode.Input)
        cboODArc.SelectedIndex = 0
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":OD_ARC=FIXED" Then
                cboODArc.SelectedIndex = 0
                Exit Do
            ElseIf Section = ":OD_ARC=FREE" Then
                cboODArc.SelectedIndex = 1
                Exit Do
            ElseIf Section = ":OD_ARC=BOTH" Then
                cboODArc.SelectedIndex = 2
                Exit Do
            End If
        Loop
        FileClose(1)
234:
        FileOpen(1, PostName, OpenMode.Input)
        cboFaceMill.SelectedIndex = 0
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":FACE_MILL=FIXED" Then
                cboFaceMill.SelectedIndex = 0
                Exit Do
            ElseIf Section = ":FACE_MILL=FREE" Then
                cboFaceMill.SelectedIndex = 1
                Exit Do
            ElseIf Section = ":FACE_MILL=BOTH" Then
                cboFaceMill.SelectedIndex = 2
                Exit Do
            Else
                chkG50.Enabled = False
                If Section = ":FACE_MILL=FIXED_OR_X+_ONLY" Then
                    ' Index 3 requires cboFaceMill to hold at least four items. The other mill,
                    ' drill and arc lists need three: FIXED, FREE, BOTH.
                    cboFaceMill.SelectedIndex = 3
                    chkG50.Enabled = True
                    Exit Do
                End If
            End If
        Loop
        FileClose(1)
235:
        FileOpen(1, PostName, OpenMode.Input)
        cboFaceDrill.SelectedIndex = 0
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":FACE_DRILL=FIXED" Then
                cboFaceDrill.SelectedIndex = 0
                Exit Do
            ElseIf Section = ":FACE_DRILL=FREE" Then
                cboFaceDrill.SelectedIndex = 1
                Exit Do
            ElseIf Section = ":FACE_DRILL=BOTH" Then
                cboFaceDrill.SelectedIndex = 2
                Exit Do
            End If
        Loop
        FileClose(1)
236:
        FileOpen(1, PostName, OpenMode.Input)
        cboFaceArc.SelectedIndex = 0
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":FACE_ARC=FIXED" Then
                cboFaceArc.SelectedIndex = 0
                Exit Do
            ElseIf Section = ":FACE_ARC=FREE" Then
                cboFaceArc.SelectedIndex = 1
                Exit Do
            ElseIf Section = ":FACE_ARC=BOTH" Then
                cboFaceArc.SelectedIndex = 2
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Library = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(29)) <> 0 Then
                lineLength = Len(Section)
                ' A probe library line is passed over by reading the next line in the same pass.
                ' The multi-turret check below then runs on that new line, so up to two library
                ' lines in this order can be skipped in one pass.
                If Microsoft.VisualBasic.Right(Section, 18) = "MILLTURN_PROBE.LIB" Then
                    Section = LineInput(1)
                End If
            End If
            If InStr(Section, PostActual(29)) <> 0 Then
                lineLength = Len(Section)
                If Microsoft.VisualBasic.Right(Section, 25) = "MILLTURN_MULTI_TURRET.LIB" Then
                    Section = LineInput(1)  'Change for 6T2015
                End If
            End If
            ' A library line is used only if it contains the PostActual(29) key, is not the
            ' multi-turret library, and does not start with StarSection. The scan stops at the
            ' first such line.
            If InStr(Section, PostActual(29)) <> 0 Then
                If Microsoft.VisualBasic.Right(Section, 25) <> "MILLTURN_MULTI_TURRET.LIB" Then

                    If Microsoft.VisualBasic.Left(Section, 1) <> StarSection Then
                        ' Strip PostName one character at a time from the right until it ends in a
                        ' backslash, leaving the folder with its trailing "\". With no backslash
                        ' at all, every character is stripped and NP ends up empty.
                        postLength = Len(PostName)
                        NP = PostName
                        For i = 1 To postLength
                            If Microsoft.VisualBasic.Right(NP, 1) = "\" Then
                                Exit For
                            Else
                                NP = Microsoft.VisualBasic.Left(NP, postLength - i)
                            End If
                        Next
                        ' length becomes the length of the post's file name without its folder.
                        ' For example, "C:\POST\MT.PST" has 14 characters and NP "C:\POST\" has 8,
                        ' so length is 6.
                        lineLength = Len(PostName)
                        length = Len(NP)
                        length = lineLength - length
                        FS = NP
                        lineLength = Len(FS) + 9

                        CharCount = Len(Section)
                        ' Takes the library file name: the text after the last backslash of the
                        ' library line, or after its "=" when there is no backslash. The library is
                        ' then rebuilt as the post's own folder plus that name.
                        CharCount = InStrRev(Section, "\")
                        If CharCount = 0 Then CharCount = InStrRev(Section, "=")
                        FS2 = Mid(Section, CharCount + 1)
                        ' Library becomes a two-line block ending in CR LF: a separator line, then
                        ' ":LIBRARY=" with the folder and name.
                        Library = "*-----------------------------------" & vbCrLf
                        Library = Library & ":LIBRARY=" & FS & FS2 & vbCrLf
                        txtLibrary.Text = FS2
                        NP = FS & FS2
                        Exit Do
                    End If
                End If
            End If
        Loop
        ' If no usable library line was found, fall back to ZENRONEX6T.LIB. As for a found library,
        ' txtLibrary gets only the file name.
        If Library = "" Then
            Library = "*-----------------------------------" & vbCrLf
            Library = Library & ":LIBRARY=ZENRONEX6T.LIB" & vbCrLf
            txtLibrary.Text = "ZENRONEX6T.LIB"
        End If
        FileClose(1)

        '****************************************************************
        '               Setup/Operation Properties
        'CAM works 2013          
        FileOpen(1, PostName, OpenMode.Input)
        ' The defaults are reapplied on every line read, so they stand whenever no line matches. A
        ' match sets the values and leaves the loop.
        Do Until EOF(1)
            chkSetupProNum.CheckState = CheckState.Unchecked
            txtSetupProDefault.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(32) Then
                chkSetupProNum.CheckState = CheckState.Checked
                ' For these setup and part attributes, the value is on the very next line, not six
                ' lines below as in the ATTRNAME blocks above.
                Section = LineInput(1)   'Change by 6T2015
                CharCount = Len(Section) - 13
                txtSetupProDefault.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
231:
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkProName.CheckState = CheckState.Unchecked
            txtProName.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(34) Then
                chkProName.CheckState = CheckState.Checked
                Section = LineInput(1)   'Change by 6T015
                CharCount = Len(Section) - 13
                txtProName.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkSetupMat.CheckState = CheckState.Unchecked
            txtSetupMatDefault.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(36) Then
                chkSetupMat.CheckState = CheckState.Checked
                Section = LineInput(1)   'Change for 6T2015
                CharCount = Len(Section) - 13
                txtSetupMatDefault.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
' New Zenronex 6T 2013
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            ' Each preset's checkbox, text, label and, where present, button are enabled together
            ' only when its key line is found; otherwise all stay disabled with a value of 0.
            chkRear1MainZPreset.CheckState = CheckState.Unchecked
            txtRear1MainZPreset.Text = "0"
            txtRear1MainZPreset.Enabled = False
            lblRear1MainZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(38) Then
                chkRear1MainZPreset.CheckState = CheckState.Checked
                txtRear1MainZPreset.Enabled = True
                lblRear1MainZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear1MainZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear1MainXPreset.CheckState = CheckState.Unchecked
            txtRear1MainXPreset.Text = "0"
            txtRear1MainXPreset.Enabled = False
            lblRear1MainXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(40) Then
                chkRear1MainXPreset.CheckState = CheckState.Checked
                txtRear1MainXPreset.Enabled = True
                lblRear1MainXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear1MainXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear1SubZPreset.CheckState = CheckState.Unchecked
            txtRear1SubZPreset.Text = "0"
            txtRear1SubZPreset.Enabled = False
            lblRear1SubZPreset.Enabled = False
            cmdRear1SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(179) Then
                chkRear1SubZPreset.CheckState = CheckState.Checked
                txtRear1SubZPreset.Enabled = True
                lblRear1SubZPreset.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear1SubZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear1SubXPreset.CheckState = CheckState.Unchecked
            txtRear1SubXPreset.Text = "0"
            txtRear1SubXPreset.Enabled = False
            lblRear1SubXPreset.Enabled = False
            cmdRear1SubXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(181) Then
                chkRear1SubXPreset.CheckState = CheckState.Checked
                txtRear1SubXPreset.Enabled = True
                lblRear1SubXPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear1SubXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront1MainZPreset.CheckState = CheckState.Unchecked
            txtFront1MainZPreset.Text = "0"
            txtFront1MainZPreset.Enabled = False
            lblFront1MainZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(42) Then
                chkFront1MainZPreset.CheckState = CheckState.Checked
                txtFront1MainZPreset.Enabled = True
                lblFront1MainZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront1MainZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront1MainXPreset.CheckState = CheckState.Unchecked
            txtFront1MainXPreset.Text = "0"
            txtFront1MainXPreset.Enabled = False
            lblFront1MainXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(44) Then
                chkFront1MainXPreset.CheckState = CheckState.Checked
                txtFront1MainXPreset.Enabled = True
                lblFront1MainXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront1MainXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront1SubZPreset.CheckState = CheckState.Unchecked
            txtFront1SubZPreset.Text = "0"
            txtFront1SubZPreset.Enabled = False
            lblFront1SubZPreset.Enabled = False
            cmdFront1SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(183) Then
                chkFront1SubZPreset.CheckState = CheckState.Checked
                txtFront1SubZPreset.Enabled = True
                lblFront1SubZPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront1SubZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront1SubXPreset.CheckState = CheckState.Unchecked
            txtFront1SubXPreset.Text = "0"
            txtFront1SubXPreset.Enabled = False
            lblFront1SubXPreset.Enabled = False
            cmdFront1SubXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(185) Then
                chkFront1SubXPreset.CheckState = CheckState.Checked
                txtFront1SubXPreset.Enabled = True
                lblFront1SubXPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront1SubXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        'New Zenronex 6T 2013 Rear 
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear2MainZPreset.CheckState = CheckState.Unchecked
            txtRear2MainZPreset.Text = "0"
            txtRear2MainZPreset.Enabled = False
            lblRear2MainZPreset.Enabled = False
            cmdRear2MainZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(187) Then
                chkRear2MainZPreset.CheckState = CheckState.Checked
                txtRear2MainZPreset.Enabled = True
                lblRear2MainZPreset.Enabled = True
                cmdRear2MainZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear2MainZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear2MainXPreset.CheckState = CheckState.Unchecked
            txtRear2MainXPreset.Text = "0"
            txtRear2MainXPreset.Enabled = False
            lblRear2MainXPreset.Enabled = False
            cmdRear2MainXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(189) Then
                chkRear2MainXPreset.CheckState = CheckState.Checked
                txtRear2MainXPreset.Enabled = True
                lblRear2MainXPreset.Enabled = True
                cmdRear2MainXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear2MainXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear2SubZPreset.CheckState = CheckState.Unchecked
            txtRear2SubZPreset.Text = "0"
            txtRear2SubZPreset.Enabled = False
            lblRear2SubZPreset.Enabled = False
            cmdRear2SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(195) Then
                chkRear2SubZPreset.CheckState = CheckState.Checked
                txtRear2SubZPreset.Enabled = True
                lblRear2SubZPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear2SubZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear2SubXPreset.CheckState = CheckState.Unchecked
            txtRear2SubXPreset.Text = "0"
            txtRear2SubXPreset.Enabled = False
            lblRear2SubXPreset.Enabled = False
            cmdRear2SubXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(197) Then
                chkRear2SubXPreset.CheckState = CheckState.Checked
                txtRear2SubXPreset.Enabled = True
                lblRear2SubXPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRear2SubXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        ' END New Zenronex 6T 2013

        'New Zenronex 6T 2013 Front 2
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2MainZPreset.CheckState = CheckState.Unchecked
            txtFront2MainZPreset.Text = "0"
            txtFront2MainZPreset.Enabled = False
            lblFront2MainZPreset.Enabled = False
            cmdFront2MainZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(191) Then
                chkFront2MainZPreset.CheckState = CheckState.Checked
                txtFront2MainZPreset.Enabled = True
                lblFront2MainZPreset.Enabled = True
                cmdFront2MainZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront2MainZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2MainXPreset.CheckState = CheckState.Unchecked
            txtFront2MainXPreset.Text = "0"
            txtFront2MainXPreset.Enabled = False
            lblFront2MainXPreset.Enabled = False
            cmdFront2MainXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(193) Then
                chkFront2MainXPreset.CheckState = CheckState.Checked
                txtFront2MainXPreset.Enabled = True
                lblFront2MainXPreset.Enabled = True
                cmdFront2MainXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront2MainXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2SubZPreset.CheckState = CheckState.Unchecked
            txtFront2SubZPreset.Text = "0"
            txtFront2SubZPreset.Enabled = False
            lblFront2SubZPreset.Enabled = False
            cmdFront2SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(199) Then
                chkFront2SubZPreset.CheckState = CheckState.Checked
                txtFront2SubZPreset.Enabled = True
                lblFront2SubZPreset.Enabled = True
                cmdFront2SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront2SubZPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2SubXPreset.CheckState = CheckState.Unchecked
            ' Unlike the other sub presets, this one has no button to enable.
            txtFront2SubXPreset.Text = "0"
            txtFront2SubXPreset.Enabled = False
            lblFront2SubXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(201) Then
                chkFront2SubXPreset.CheckState = CheckState.Checked
                txtFront2SubXPreset.Enabled = True
                lblFront2SubXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtFront2SubXPreset.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        'END New Zenronex 6T 2013

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkMaxrpm.CheckState = CheckState.Unchecked
            txtMaxrpm.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(46) Then
                chkMaxrpm.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtMaxrpm.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkPartNumber.CheckState = CheckState.Unchecked
            txtPartNumber.Text = "0"
            Section = LineInput(1)
            ' These part attributes use lower-case names and are matched as whole lines.
            If Section = ":ATTRLIST=part number" Then
                chkPartNumber.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtPartNumber.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkPartName.CheckState = CheckState.Unchecked
            txtPartName.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=job name" Then
                chkPartName.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtPartName.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkCustomerName.CheckState = CheckState.Unchecked
            txtCustomerName.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=company name" Then
                chkCustomerName.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtCustomerName.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkProgrammer.CheckState = CheckState.Unchecked
            txtProgrammer.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=programmer" Then
                chkProgrammer.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtProgrammer.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkOperationNumber.CheckState = CheckState.Unchecked
            txtOperationNumber.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=operation description" Then
                chkOperationNumber.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtOperationNumber.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkDate.CheckState = CheckState.Unchecked
            txtDate.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=date" Then
                chkDate.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtDate.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

320:
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRevision.CheckState = CheckState.Unchecked
            txtRevision.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=revision" Then
                chkRevision.CheckState = CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section) - 13
                txtRevision.Text = Microsoft.VisualBasic.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

322:
        '       Setup Section Attachments and Setup Lines 
        '****************************************************************
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            ' Only the first setup block is read. The inner loop runs until ":ATTREND", and the
            ' outer Exit Do below then ends the file scan.
            If Section = ":ATTRNAME=setup" Then
                Do
                    isNewQuestion = 0
                    Section = LineInput(1)
                    If Section = ":ATTREND" Then
                        Exit Do
                    ElseIf Mid(Section, 2, 9) = "ATTRLIST=" Then
                        isNewQuestion = 1
                        ' IgnoredSetup must hold at least 27 entries (indexes 0 to 26). A line
                        ' equal to any of them is treated as a standard question and is not
                        ' collected.
                        For count = 0 To 26
                            If Section = IgnoredSetup(count) Then
                                isNewQuestion = 0
                                Exit For
                            End If
                        Next
                        If isNewQuestion = 1 Then
                            ' SetupQuestion is emptied at the top of this method, so it holds only
                            ' the questions from this file, each followed by CR LF.
                            SetupQuestion = SetupQuestion & Section & vbCrLf
                            ' The line after a kept question is always consumed. It is appended
                            ' only when it is an ATTRLISTDEF line, and either way it is never
                            ' itself tested as a question.
                            Section = LineInput(1)
                            If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
                                SetupQuestion = SetupQuestion & Section & vbCrLf
                            End If
                        End If

                    End If

                Loop
                Exit Do

            End If
        Loop
        FileClose(1)
        ' Normal completion leaves here so it does not fall into the message block under label 3.
        Exit Sub
3:
        MsgBox("Error in Insert Header")
        Resume Next
    End Sub
#End Region


End Class
