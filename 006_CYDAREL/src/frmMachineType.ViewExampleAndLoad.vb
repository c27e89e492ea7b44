' Drives a form for choosing a machine type and controller and opening the matching example
' program in Notepad. The Load handler sets the module-level mode flags (LatheFlag, LatheLegacy,
' MillLegacy), disables the selection controls and menus, and reads the language preference from
' univ.ini. cmdView_Click reads those flags later to decide which lists are honoured and which
' example folder is used. On each focus, the registry query routines are called and the editor and
' help menus are enabled from the paths they leave behind. cmdOK_MouseUp only takes the form out
' of its help cursor.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmMachineType
    Inherits System.Windows.Forms.Form
    Private Sub cmdOK_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles cmdOK.MouseUp
        ' Dividing by &H100000 (MouseButtons.Left) turns the .NET button flag into the older
        ' small-number form: Left &H100000 gives 1, Right &H200000 gives 2, and Middle &H400000
        ' gives 4.
        Dim Button As Short = eventArgs.Button \ &H100000
        ' Dividing by &H10000 (Keys.Shift) gives the older modifier code: Shift gives 1, Control
        ' &H20000 gives 2, Alt &H40000 gives 4, and Shift+Control &H30000 gives 3.
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' Coordinates are converted from pixels to twips so they are in the units the older event
        ' signature used.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        'Set the cursor back to the default arrow
        If Me.Cursor Is System.Windows.Forms.Cursors.Help Then
            ' Only a left-button release clears the help cursor. A right or middle release leaves
            ' the form in help mode.
            If Button = 1 Then
                ' Is compares object references, so this test holds only while the form's Cursor
                ' is the shared Cursors.Help object.
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
        End If

    End Sub
    ''' <summary>
    ''' Builds an example file name from three inputs: the checked machine-type option, the selected
    ''' index of lstControllerType and the selected index of lstController. It then starts Notepad
    ''' from the Windows directory on that file, taking it from the normal or legacy example folder.
    ''' Trace: Mill checked, controller type 2 and controller 3 give "HH151.TXT".
    ''' </summary>
    Private Sub cmdView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdView.Click
        Dim Shelltext As Object
        Dim strammount As String
        Dim strpath As String
        Dim UninPost As String
        Dim StringSize As Short
        ' Any index pair with no matching Case leaves the name empty, so the Notepad command then
        ' names only the folder path.
        UninPost = ""
        'Mill
        If optTypeMill.Checked = True Then
            ' For Mill, lstControllerType indices 0 to 6 each select their own table of controller
            ' indices. An index outside 0 to 6, or -1 when nothing is selected, matches no Case.
            Select Case lstControllerType.SelectedIndex
                'Veltabex
                Case 0
                    ' In every table, the position in lstController must match the Case number.
                    ' Inserting or reordering list entries shifts every later file name by one.
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "CINACR2.TXT"
                        Case 1
                            UninPost = "CINACR3.TXT"
                        Case 2
                            UninPost = "CINACR8D.TXT"
                        Case 3
                            UninPost = "CIN_B_B.TXT"
                        Case 4
                            UninPost = "CIN850M.TXT"
                        Case 5
                            UninPost = "CIN900V2.TXT"
                        Case 6
                            UninPost = "CIN2100.TXT"
                        Case 7
                            UninPost = "CIN1250M.TXT"
                        Case 8
                            UninPost = "CIN4X.TXT"
                        Case 9
                            UninPost = "CIN4Y.TXT"
                        Case 10
                            UninPost = "CIN5AXIS.TXT"
                        Case 11
                            UninPost = "CINCW5AX.TXT"
                    End Select
                    'Zenronex
                Case 1
                    ' This table runs from 0 to 28, and files for several controller families
                    ' share it. Case 13, for example, gives "HAAS_VF_RTCP.TXT" even though the
                    ' group is at index 1.
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "GENERIC_3AXIS_ZENRONEX.TXT"
                        Case 1
                            UninPost = "GENERIC_3AXIS_ZENRONEX_PRELOAD.TXT"
                        Case 2
                            UninPost = "GENERIC_3AXIS_ZENRONEX_WORK_SUB_COORD.TXT"
                        Case 3
                            UninPost = "GENERIC_4AXIS_ZENRONEX_PREPOSITION.TXT"
                        Case 4
                            UninPost = "GENERIC_4AXIS_ZENRONEX_MULTIAXIS.TXT"
                        Case 5
                            UninPost = "GENERIC_5AXIS_ZENRONEX_PREPOSITION.TXT"
                        Case 6
                            UninPost = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS.TXT"
                        Case 7
                            UninPost = "GENERIC_5AXIS_ZENRONEX_WORLD_POSITIONING.TXT"
                        ' The same file can sit under more than one vendor. ZENRONEX5M.TXT and
                        ' ZENRONEX7M.TXT also appear under Generic.
                        Case 8
                            UninPost = "ZENRONEX5M.TXT"
                        Case 9
                            UninPost = "ZENRONEX7M.TXT"
                        Case 10
                            UninPost = "HAAS_VF_3AXIS.TXT"
                        Case 11
                            UninPost = "HAAS_VF_4AXIS.TXT"
                        Case 12
                            UninPost = "HAAS_VF_5AXIS.TXT"
                        Case 13
                            UninPost = "HAAS_VF_RTCP.TXT"
                        Case 14
                            UninPost = "HAAS_UMC750.TXT"
                        Case 15
                            UninPost = "GENERIC_3AXIS_ZENRONEX_PROBE.TXT"
                        Case 16
                            UninPost = "GENERIC_4AXIS_ZENRONEX_PREPOSITION_LINEAR_CYLINDRICAL.TXT"
                        Case 17
                            UninPost = "GENERIC_4AXIS_ZENRONEX_PREPOSITION_ANGULAR_CYLINDRICAL.TXT"
                        Case 18
                            UninPost = "GENERIC_4AXIS_HAAS_PREPOSITION_LINEAR_CYLINDRICAL.TXT"
                        Case 19
                            UninPost = "GENERIC_4AXIS_ZENRONEX_MULTIAXIS_LINEAR_CYLINDRICAL.TXT"
                        Case 20
                            UninPost = "GENERIC_4AXIS_ZENRONEX_MULTIAXIS_ANGULAR_CYLINDRICAL.TXT"
                        Case 21
                            UninPost = "GENERIC_4AXIS_HAAS_MULTIAXIS_LINEAR_CYLINDRICAL.TXT"
                        Case 22
                            UninPost = "GENERIC_5AXIS_ZENRONEX_PREPOSITION_LINEAR_CYLINDRICAL.TXT"
                        Case 23
                            UninPost = "GENERIC_5AXIS_ZENRONEX_PREPOSITION_ANGULAR_CYLINDRICAL.TXT"
                        Case 24
                            UninPost = "GENERIC_5AXIS_HAAS_PREPOSITION_LINEAR_CYLINDRICAL.TXT"
                        Case 25
                            UninPost = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_LINEAR_CYLINDRICAL.TXT"
                        Case 26
                            UninPost = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_ANGULAR_CYLINDRICAL.TXT"
                        Case 27
                            UninPost = "GENERIC_5AXIS_HAAS_MULTIAXIS_LINEAR_CYLINDRICAL.TXT"
                        Case 28
                            UninPost = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_EULER_ANGLES.TXT"
                    End Select
                    'Velvitra
                Case 2
                    ' Index 2 maps controller positions 0 to 17 to the HH-prefixed files.
                    ' Positions 10 and 11 are ISO variants of positions 3 and 4.
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "HH135.TXT"
                        Case 1
                            UninPost = "HH145_2.TXT"
                        Case 2
                            UninPost = "HH145.TXT"
                        Case 3
                            UninPost = "HH151.TXT"
                        Case 4
                            UninPost = "HH155.TXT"
                        Case 5
                            UninPost = "HH232.TXT"
                        Case 6
                            UninPost = "HH355.TXT"
                        Case 7
                            UninPost = "HH360.TXT"
                        Case 8
                            UninPost = "HH415.TXT"
                        Case 9
                            UninPost = "HH2500.TXT"
                        Case 10
                            UninPost = "HH151ISO.TXT"
                        Case 11
                            UninPost = "HH155ISO.TXT"
                        Case 12
                            UninPost = "HH426.TXT"
                        Case 13
                            UninPost = "HH4X.TXT"
                        Case 14
                            UninPost = "HH4Y.TXT"
                        Case 15
                            UninPost = "HH5AXIS.TXT"
                        Case 16
                            UninPost = "HHCW5AX.TXT"
                        Case 17
                            UninPost = "HH2500_PROBE.TXT"
                    End Select
                    'Dalnenor
                Case 3
                    ' Index 3 covers 3-, 4- and 5-axis files, ordered as preposition then
                    ' multiaxis, with the cylindrical variants after each axis count.
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "GENERIC_3AXIS_DALNENOR.TXT"
                        Case 1
                            UninPost = "GENERIC_3AXIS_DALNENOR_PRELOAD.TXT"
                        Case 2
                            UninPost = "GENERIC_3AXIS_DALNENOR_PROBE.TXT"
                        Case 3
                            UninPost = "GENERIC_4AXIS_DALNENOR_PREPOSITION.TXT"
                        Case 4
                            UninPost = "GENERIC_4AXIS_DALNENOR_MULTIAXIS.TXT"
                        Case 5
                            UninPost = "GENERIC_4AXIS_DALNENOR_PREPOSITION_LINEAR_CYLINDRICAL.TXT"
                        Case 6
                            UninPost = "GENERIC_4AXIS_DALNENOR_MULTIAXIS_LINEAR_CYLINDRICAL.TXT"
                        Case 7
                            UninPost = "GENERIC_5AXIS_DALNENOR_PREPOSITION.TXT"
                        Case 8
                            UninPost = "GENERIC_5AXIS_DALNENOR_MULTIAXIS.TXT"
                        Case 9
                            UninPost = "GENERIC_5AXIS_DALNENOR_PREPOSITION_LINEAR_CYLINDRICAL.TXT"
                        Case 10
                            UninPost = "GENERIC_5AXIS_DALNENOR_MULTIAXIS_LINEAR_CYLINDRICAL.TXT"
                        Case 11
                            UninPost = "GENERIC_5AXIS_DALNENOR_WORLD_POSITIONING.TXT"
                    End Select
                    'Siemens
                Case 4
                    ' Index 4 maps positions 0 to 6. The last entry is the probe variant of
                    ' position 2.
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "SIEM810M.TXT"
                        Case 1
                            UninPost = "SIEM840C.TXT"
                        Case 2
                            UninPost = "SIEM802D.TXT"
                        Case 3
                            UninPost = "DMG_SIEMENS_840D.TXT"
                        Case 4
                            UninPost = "SIEMENS840D_TABLETABLE.TXT"
                        Case 5
                            UninPost = "SIEMENS840D_HEADHEAD.TXT"
                        Case 6
                            UninPost = "SIEM802D_PROBE.TXT"
                    End Select
                    'Generic
                Case 5
                    ' Index 5 is reachable only while the list still holds more than five entries.
                    ' When LatheFlag is 0, Load clears the list down to five entries, so this
                    ' branch and index 6 cannot be chosen then.
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "GENERIC.TXT"
                        Case 1
                            UninPost = "FANUCM.TXT"
                        Case 2
                            UninPost = "HAAS.TXT"
                        Case 3
                            UninPost = "FANUCOM.TXT"
                        Case 4
                            UninPost = "MVJUNIOR.TXT"
                        Case 5
                            UninPost = "ZENRONEX5M.TXT"
                        Case 6
                            UninPost = "ZENRONEX6M.TXT"
                        Case 7
                            UninPost = "SEICOSM.TXT"
                        Case 8
                            UninPost = "HSIEKI_M.TXT"
                        Case 9
                            UninPost = "SNK5AXIS.TXT"
                        Case 10
                            UninPost = "GN6M.TXT"
                        Case 11
                            UninPost = "ZENRONEX7M.TXT"
                        Case 12
                            UninPost = "ZENRONEX10M.TXT"
                        Case 13
                            UninPost = "ZENRONEX11M.TXT"
                        Case 14
                            UninPost = "ZENRONEX11F.TXT"
                        Case 15
                            UninPost = "ZENRONEX15M.TXT"
                        Case 16
                            UninPost = "ZENRONEX16M.TXT"
                        Case 17
                            UninPost = "ZENRONEX3CM.TXT"
                        Case 18
                            UninPost = "FAN4X.TXT"
                        Case 19
                            UninPost = "FAN4Y.TXT"
                        Case 20
                            UninPost = "FAN5AXIS.TXT"
                        Case 21
                            UninPost = "FANCW5AX.TXT"
                    End Select
                    'Old Generic
                Case 6
                    ' Index 6 has five positions, 0 to 4, all FAD-prefixed files.
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "FADALCNC.TXT"
                        Case 1
                            UninPost = "FAD4X.TXT"
                        Case 2
                            UninPost = "FAD4Y.TXT"
                        Case 3
                            UninPost = "FAD5AXIS.TXT"
                        Case 4
                            UninPost = "FADCW5AX.TXT"
                    End Select
            End Select
        End If
        'Lathe
        If LatheFlag = 1 Then
            ' The lathe tables are used only when LatheFlag is 1. Their controller-type indices 0
            ' to 4 name different groups from the mill indices with the same numbers.
            If optTypeLathe.Checked = True Then
                ' Index 0 holds the one-line canned-cycle files plus a no-canned-cycle and a
                ' 4-axis set. Index 1 holds the matching two-line set, so the same controller
                ' position can map to different cycle styles.
                Select Case lstControllerType.SelectedIndex
                    Case 0
                        Select Case lstController.SelectedIndex
                            Case 0
                                UninPost = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES.TXT"
                            Case 1
                                UninPost = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_BAXIS.TXT"
                            Case 2
                                UninPost = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_MAX_RPM.TXT"
                            Case 3
                                UninPost = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_SUB_SPINDLE.TXT"
                            Case 4
                                UninPost = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_WORK_SUB.TXT"
                            Case 5
                                UninPost = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES-TOOL_SEQ.TXT"
                            Case 6
                                UninPost = "GENERIC_2AXIS_ZENRONEX-NO_CANNED_CYCLES.TXT"
                            Case 7
                                UninPost = "GENERIC_2AXIS_HAAS.TXT"
                            Case 8
                                UninPost = "GENERIC_4AXIS_ZENRONEX-1LINE_CANNED_CYCLES.TXT"
                            Case 9
                                UninPost = "GENERIC_4AXIS_ZENRONEX-1LINE_CANNED_CYCLES_SUB_SPINDLE.TXT"
                            Case 10
                                UninPost = "GENERIC_4AXIS_ZENRONEX-NO_CANNED_CYCLES.TXT"
                            Case 11
                                UninPost = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_BAXIS_SIMULTANEOUS.TXT"
                        End Select
                    ' The two-line table has 9 entries (0 to 8), fewer than the one-line table, so
                    ' positions 9 to 11 leave the name empty here.
                    Case 1
                        Select Case lstController.SelectedIndex
                            Case 0
                                UninPost = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES.TXT"
                            Case 1
                                UninPost = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_BAXIS.TXT"
                            Case 2
                                UninPost = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_MAX_RPM.TXT"
                            Case 3
                                UninPost = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_SUB_SPINDLE.TXT"
                            Case 4
                                UninPost = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_WORK_SUB.TXT"
                            Case 5
                                UninPost = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES-TOOL_SEQ.TXT"
                            Case 6
                                UninPost = "GENERIC_4AXIS_ZENRONEX-2LINE_CANNED_CYCLES.TXT"
                            Case 7
                                UninPost = "GENERIC_4AXIS_ZENRONEX-2LINE_CANNED_CYCLES_SUB_SPINDLE.TXT"
                            Case 8
                                UninPost = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_BAXIS_SIMULTANEOUS.TXT"
                        End Select
                    ' Index 2 maps positions 0 to 6 to the OSP-family lathe files.
                    Case 2
                        Select Case lstController.SelectedIndex
                            Case 0
                                UninPost = "OSP7000L.TXT"
                            Case 1
                                UninPost = "LB15OSP3.TXT"
                            Case 2
                                UninPost = "LB15OSP5.TXT"
                            Case 3
                                UninPost = "LB25OSP5.TXT"
                            Case 4
                                UninPost = "OSP22004.TXT"
                            Case 5
                                UninPost = "LC30OSP3.TXT"
                            Case 6
                                UninPost = "LC30OSP5.TXT"
                        End Select
                    ' Index 3 maps positions 0 to 4 to the lathe (T) variants, whose names differ
                    ' from the mill files at the same controller type number.
                    Case 3
                        Select Case lstController.SelectedIndex
                            Case 0
                                UninPost = "SIEM810T.TXT"
                            Case 1
                                UninPost = "SIEM820T.TXT"
                            Case 2
                                UninPost = "SIEM840C_T.TXT"
                            Case 3
                                UninPost = "SIEM802D_T.TXT"
                            Case 4
                                UninPost = "SIEM840D_T.TXT"
                        End Select
                    ' Index 4 is the largest lathe table, with positions 0 to 29. Any list entry
                    ' added after position 29 needs a new Case here.
                    Case 4
                        Select Case lstController.SelectedIndex
                            Case 0
                                UninPost = "GENERICL.TXT"
                            Case 1
                                UninPost = "ZENRONEX.TXT"
                            Case 2
                                UninPost = "FANUCOT.TXT"
                            Case 3
                                UninPost = "FANUCOTA.TXT"
                            Case 4
                                UninPost = "FANUCOTC.TXT"
                            Case 5
                                UninPost = "FANUCOTF.TXT"
                            Case 6
                                UninPost = "FANUCTC.TXT"
                            Case 7
                                UninPost = "ZENRONEX3T.TXT"
                            Case 8
                                UninPost = "ZENRONEX5T.TXT"
                            Case 9
                                UninPost = "ZENRONEX6T.TXT"
                            Case 10
                                UninPost = "ZENRONEX10T.TXT"
                            Case 11
                                UninPost = "ZENRONEX11T.TXT"
                            Case 12
                                UninPost = "ZENRONEX15T.TXT"
                            Case 13
                                UninPost = "ZENRONEX16T.TXT"
                            Case 14
                                UninPost = "ZENRONEX18T.TXT"
                            Case 15
                                UninPost = "ZENRONEX20A.TXT"
                            Case 16
                                UninPost = "ZENRONEX21T.TXT"
                            Case 17
                                UninPost = "F2000C.TXT"
                            Case 18
                                UninPost = "F3000C.TXT"
                            Case 19
                                UninPost = "GN3T.TXT"
                            Case 20
                                UninPost = "GN6T.TXT"
                            Case 21
                                UninPost = "GN6T4A.TXT"
                            Case 22
                                UninPost = "HAASL.TXT"
                            Case 23
                                UninPost = "YAS2000B.TXT"
                            Case 24
                                UninPost = "YAS2000G.TXT"
                            Case 25
                                UninPost = "YASSL2G2.TXT"
                            Case 26
                                UninPost = "YASLX1.TXT"
                            Case 27
                                UninPost = "YASLX2.TXT"
                            Case 28
                                UninPost = "YASLX3.TXT"
                            Case 29
                                UninPost = "MAZAKT32.TXT"
                        End Select
                End Select
            End If
        End If
        ' The mill-turn table is checked last and is not gated by LatheFlag; Load always makes its
        ' option visible. If this option is checked, its result replaces any name set by the
        ' blocks above.
        If optTypeMillTurn.Checked = True Then
            ' Only controller type 0 has mill-turn files, at positions 0 to 14.
            Select Case lstControllerType.SelectedIndex
                Case 0
                    Select Case lstController.SelectedIndex
                        Case 0
                            UninPost = "GENERIC_SINGLE_TURRET_NOYAXIS_NOWORKCOORD_ZENRONEX.TXT"
                        Case 1
                            UninPost = "GENERIC_SINGLE_TURRET_YAXIS_NOWORKCOORD_ZENRONEX.TXT"
                        Case 2
                            UninPost = "GENERIC_SINGLE_TURRET_YAXIS_WORKCOORD_ZENRONEX.TXT"
                        Case 3
                            UninPost = "GENERIC_SINGLE_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX.TXT"
                        Case 4
                            UninPost = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_ZENRONEX.TXT"
                        Case 5
                            UninPost = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX.TXT"
                        Case 6
                            UninPost = "GENERIC_TWO_TURRET_YAXIS_WORKCOORD_ZENRONEX.TXT"
                        Case 7
                            UninPost = "GENERIC_TWO_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX.TXT"
                        Case 8
                            UninPost = "GENERIC_TWO_TURRET_BAXIS_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX.TXT"
                        Case 9
                            UninPost = "GENERIC_THREE_TURRET_YAXIS_WORKCOORD_ZENRONEX.TXT"
                        Case 10
                            UninPost = "GENERIC_THREE_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX.TXT"
                        Case 11
                            UninPost = "GENERIC_FOUR_TURRET_YAXIS_WORKCOORD_ZENRONEX.TXT"
                        Case 12
                            UninPost = "GENERIC_FOUR_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX.TXT"
                        Case 13
                            UninPost = "GENERIC_SINGLE_TURRET_BAXIS_SIMULTANEOUS_YAXIS_WORKCOORD_ZENRONEX.TXT"
                        Case 14
                            UninPost = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_PROBE_ZENRONEX.TXT"
                    End Select
                ' Any other controller type adds no name of its own.
                Case Else
            End Select
        End If

        ' A 255-space buffer is given to GetWindowsDirectory, which writes the directory path into
        ' its start.
        strammount = Space$(255)
        Call GetWindowsDirectory(strammount, Len(strammount))
        ' RTrim removes the unused padding spaces but keeps the null character the API writes
        ' after the path.
        strammount = RTrim(strammount)
        StringSize = Len(strammount)
        ' Dropping the last character removes that null. Trace: "C:\Windows" plus the null is 11
        ' characters after RTrim, and Left keeps 10.
        strpath = Strings.Left(strammount, StringSize - 1)
        ' These two tests are complements, so exactly one folder is appended: "example programs"
        ' unless either legacy flag is 1.
        If MillLegacy <> 1 And LatheLegacy <> 1 Then
            strpath = strpath & "\notepad.exe " & My.Application.Info.DirectoryPath & "\example programs\" & UninPost
        End If
        If MillLegacy = 1 Or LatheLegacy = 1 Then
            ' If either MillLegacy or LatheLegacy is 1, the file is taken from the legacy folder,
            ' which has the same file names.
            strpath = strpath & "\notepad.exe " & My.Application.Info.DirectoryPath & "\Legacy Example Programs\" & UninPost
        End If
        ' Shell starts Notepad with normal focus and does not wait for it to close, so the form
        ' stays usable while the example is open.
        Shelltext = Shell(strpath, AppWinStyle.NormalFocus, False)
    End Sub
    ''' <summary>
    ''' Recomputes menu availability each time the form gains focus, so an item is disabled again if
    ''' its path has become empty since the last check.
    ''' </summary>
    Private Sub frmMachineType_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.GotFocus
        ' AdobePath is filled here and is read below as one of the two conditions for the MPS help
        ' menu.
        Call AdobeRegistryQuery()

        ' Each menu item starts disabled and is enabled only when the query that runs after it
        ' leaves a non-empty path.
        mnuMPSEditor.Enabled = False
        mnuMPSHelp.Enabled = False
        mnuEDMEditor.Enabled = False
        mnuEDMSetup.Enabled = False
        mnuEDMHelp.Enabled = False
        ' The EC editor item is always enabled, and its path is fixed under the application
        ' directory with no existence check.
        mnuECEditor.Enabled = True
        ECEditorPath = My.Application.Info.DirectoryPath & "\EC Editor\EC_edit.exe"

        ' RegistryQuery must run before the MPS tests, because those tests read the paths it
        ' leaves behind.
        Call RegistryQuery()
        If MPSEditorPath <> "" Then mnuMPSEditor.Enabled = True
        ' MPS help needs both its own path and a PDF reader path from the earlier Adobe query.
        If MPSHelpPath <> "" And AdobePath <> "" Then mnuMPSHelp.Enabled = True

        ' EDMRegistryQuery provides the three paths used to enable the three EDM items below.
        Call EDMRegistryQuery()
        If EDMEditorPath <> "" Then mnuEDMEditor.Enabled = True
        If EDMEditorSetupPath <> "" Then mnuEDMSetup.Enabled = True
        If EDMHelpPath <> "" Then mnuEDMHelp.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets up the form's start-up state in a fixed order. It sets the mode flags and the drive
    ''' letter, disables the selection controls, builds the type data and menus, and then loads the
    ''' language preference from univ.ini. TestDirectory, when not empty, replaces the application
    ''' directory both for the drive and for the INI location.
    ''' </summary>
    Private Sub frmMachineType_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If TestDirectory = "" Then
            Direct = My.Application.Info.DirectoryPath
        Else
            Direct = TestDirectory
        End If
        ' Only the first two characters are kept, so "C:\Apps\..." gives "C:". A UNC path would
        ' give "\\" instead.
        Direct = Strings.Left(Direct, 2)

        'LatheFlag is used to keep the software in Mill only mode
        LatheFlag = 1 'Set to 1 to allow lathe programming. Set to 0 to turn off lathe programming
        ' cmdView_Click reads LatheLegacy and MillLegacy here to choose between the normal and
        ' legacy example folders.
        LatheLegacy = 0 'Set to 1 to turn on LatheLegacy
        MillLegacy = 0 'Set to 1 to turn on MillLegacy


        ' With lathe programming off, the list is cleared and refilled with five groups whose
        ' positions 0 to 4 match the first five mill tables in cmdView_Click. Otherwise the list
        ' keeps the entries it already holds.
        If LatheFlag = 0 Then
            lstControllerType.Items.Clear()
            lstControllerType.Items.Add("Veltabex")
            lstControllerType.Items.Add("Zenronex")
            lstControllerType.Items.Add("Velvitra")
            lstControllerType.Items.Add("Dalnenor")
            lstControllerType.Items.Add("Siemens")
        End If

        ' The frames, lists, text box and OK button all start disabled, so no machine can be
        ' chosen until other code enables them.
        fraMachine.Enabled = False
        fraControllerType.Enabled = False
        fraControllerName.Enabled = False
        optTypeMill.Enabled = False
        cmdOK.Enabled = False
        txtMachType.Enabled = False
        lblMachineType.Enabled = False
        lstControllerType.Enabled = False
        lstController.Enabled = False
        ' Only Open, Delete and Preferences are available at start. Save, Save As and the edit
        ' commands stay off until there is something to act on.
        mnuOpen.Enabled = True
        mnuSave.Enabled = False
        mnuSaveAs.Enabled = False
        mnuDelete.Enabled = True
        mnuPreferences.Enabled = True
        mnuUndo.Enabled = False
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False
        ' The lathe option is shown only in lathe mode, but the mill-turn option is shown in both
        ' modes.
        If LatheFlag = 1 Then optTypeLathe.Visible = True Else optTypeLathe.Visible = False
        optTypeMillTurn.Visible = True
        ' TypeArray and LoadMenu run before the INI file is read, so they run whether or not the
        ' language load below succeeds.
        Call TypeArray()
        'transfer to module to make available throughout program
        Call LoadMenu()
        Dim INIPath As String
        ' univ.ini comes from the same base directory that the drive letter in Direct was taken
        ' from.
        If TestDirectory = "" Then
            INIPath = My.Application.Info.DirectoryPath & "\univ.ini"
        Else
            INIPath = TestDirectory & "\univ.ini"
        End If
        Controller = "POST"

        ' INIOpened is set only after FileOpen returns, so the Catch closes file number 1 only
        ' when this Load opened it.
        Dim INIOpened As Boolean = False
        Try
            FileOpen(1, INIPath, OpenMode.Input)
            INIOpened = True
            ' Only the first line of univ.ini is read, and it is used as the preference. Reading
            ' an empty file raises an error and takes the Catch path.
            Preferences = LineInput(1)
            Call Load_Language()
        Catch ex As Exception
            ' On any failure in opening, reading or loading the language, the message shows the
            ' error, Preferences falls back to English, the file is closed if it was opened, and
            ' the rest of Load is skipped.
            If INIOpened Then FileClose(1)
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "frmmachinetype.vb - Load")
            Preferences = "English"
            Exit Sub
        End Try

        ' On success, file number 1 is closed here and Load_Language runs a second time, now with
        ' the file closed. Any change to Load_Language must allow for both calls.
        FileClose(1)
        Call Load_Language()
    End Sub
End Class
