' Maps the user's pick in the controller list to a library name and an executable for the form's
' mill, lathe and mill/turn machine types. The handler reads three things in order: which
' machine-type option is checked, the position selected in lstControllerType, and the position
' selected in lstController. It writes the result into the shared Library and Exec fields. Once a
' pair is chosen it enables cmdOK and cmdView. Every mapping goes by list position, so both lists
' must hold their entries in exactly the order these cases expect before a selection event
' arrives.
Partial Class frmMachineType
	Inherits System.Windows.Forms.Form

''' <summary>
''' Runs on every selection change in lstController. The three machine-type blocks are separate If
''' statements, not an If/ElseIf chain. If more than one of their conditions holds, the last
''' matching block's Library and Exec overwrite the earlier ones, and mill/turn is checked last.
''' When no block's conditions hold, or the controller type index matches no case, Library, Exec and
''' both buttons keep their current state.
''' </summary>
Private Sub lstController_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstController.SelectedIndexChanged
   If optTypeMill.Checked Then
    ' The outer index picks the controller family and, with it, the executable; the inner index
    ' picks the library within that family. For example, with mill checked, controller type 2 and
    ' controller index 3, Library becomes "HH151" and Exec becomes "heidenm.exe".
    Select Case lstControllerType.SelectedIndex
    Case 0
        ' Cases match on position only. Inserting or removing an item in lstController for this
        ' family moves every later entry onto a different library, so the list contents and these
        ' cases have to be edited together. This family covers positions 0 to 11.
        Select Case lstController.SelectedIndex
            Case 0
                Library = "CINACR2"
            Case 1
                Library = "CINACR3"
            Case 2
                Library = "CINACR8D"
            Case 3
                Library = "CIN_B_B"
            Case 4
                Library = "CIN850M"
            Case 5
                Library = "CIN900V2"
            Case 6
                Library = "CIN2100"
            Case 7
                Library = "CIN1250M"
            Case 8
                Library = "CIN4X"
            Case 9
                Library = "CIN4Y"
            Case 10
                Library = "CIN5AXIS"
            Case 11
                Library = "CINCW5AX"
        End Select
        ' Exec is assigned after the inner Select whether or not a case matched. An index outside
        ' 0 to 11, such as -1 when the list has no selection, leaves Library at whatever value it
        ' held before, while Exec and the buttons are still set.
        Exec = "cinm.exe"
        ' Enabling both buttons here is what lets the user go on once a controller is picked. This
        ' handler only ever enables them and never disables either one.
        cmdOK.Enabled = True
        cmdView.Enabled = True
    Case 1
        ' ZENRONEX5M and ZENRONEX7M also appear under controller type 5 at different positions. The same
        ' library can be reached from two list entries, and both run fanucm.exe.
        Select Case lstController.SelectedIndex
            Case 0
                Library = "GENERIC_3AXIS_ZENRONEX"
            Case 1
                Library = "GENERIC_3AXIS_ZENRONEX_PRELOAD"
            Case 2
                Library = "GENERIC_3AXIS_ZENRONEX_WORK_SUB_COORD"
            Case 3
                Library = "GENERIC_ZENRONEX_4AXIS_PREPOSITION"
            Case 4
                Library = "GENERIC_ZENRONEX_4AXIS_MULTIAXIS"
            Case 5
                Library = "GENERIC_ZENRONEX_5AXIS_PREPOSITION"
            Case 6
                Library = "GENERIC_ZENRONEX_5AXIS_MULTIAXIS"
            Case 7
                Library = "GENERIC_5AXIS_ZENRONEX_WORLD_POSITIONING"
            Case 8
                Library = "ZENRONEX5M"
            Case 9
                Library = "ZENRONEX7M"
            Case 10
                Library = "HAAS_VF_3AXIS"
            Case 11
                Library = "HAAS_VF_4AXIS"
            Case 12
                Library = "HAAS_VF_5AXIS"
            Case 13
                Library = "HAAS_VF_RTCP"
            Case 14
                Library = "HAAS_UMC750"
            Case 15
                Library = "GENERIC_3AXIS_ZENRONEX_PROBE"
            Case 16
                Library = "GENERIC_4AXIS_ZENRONEX_PREPOSITION_LINEAR_CYLINDRICAL"
            Case 17
                Library = "GENERIC_4AXIS_ZENRONEX_PREPOSITION_ANGULAR_CYLINDRICAL"
            Case 18
                Library = "GENERIC_4AXIS_HAAS_PREPOSITION_LINEAR_CYLINDRICAL"
            Case 19
                Library = "GENERIC_4AXIS_ZENRONEX_MULTIAXIS_LINEAR_CYLINDRICAL"
            Case 20
                Library = "GENERIC_4AXIS_ZENRONEX_MULTIAXIS_ANGULAR_CYLINDRICAL"
            Case 21
                Library = "GENERIC_4AXIS_HAAS_MULTIAXIS_LINEAR_CYLINDRICAL"
            Case 22
                Library = "GENERIC_5AXIS_ZENRONEX_PREPOSITION_LINEAR_CYLINDRICAL"
            Case 23
                Library = "GENERIC_5AXIS_ZENRONEX_PREPOSITION_ANGULAR_CYLINDRICAL"
            Case 24
                Library = "GENERIC_5AXIS_HAAS_PREPOSITION_LINEAR_CYLINDRICAL"
            Case 25
                Library = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_LINEAR_CYLINDRICAL"
            Case 26
                Library = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_ANGULAR_CYLINDRICAL"
            Case 27
                Library = "GENERIC_5AXIS_HAAS_MULTIAXIS_LINEAR_CYLINDRICAL"
            Case 28
                Library = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_EULER_ANGLES"
        End Select
        ' This family and controller type 5 both run fanucm.exe, so Exec alone does not show which
        ' of the two lists the entry came from; only Library does.
        Exec = "fanucm.exe"
        cmdOK.Enabled = True
        cmdView.Enabled = True
    Case 2
        Select Case lstController.SelectedIndex
            Case 0
                Library = "HH135"
            Case 1
                Library = "HH145_2"
            Case 2
                Library = "HH145"
            Case 3
                Library = "HH151"
            Case 4
                Library = "HH155"
            Case 5
                Library = "HH232"
            Case 6
                Library = "HH355"
            Case 7
                Library = "HH360"
            Case 8
                Library = "HH415"
            Case 9
                Library = "HH2500"
            Case 10
                Library = "HH151ISO"
            Case 11
                Library = "HH155ISO"
            Case 12
                Library = "HH426"
            Case 13
                Library = "HH4X"
            Case 14
                Library = "HH4Y"
            Case 15
                Library = "HH5AXIS"
            Case 16
                Library = "HHCW5AX"
            Case 17
                Library = "HH2500_PROBING"
         End Select
        ' Among the mill families, only this one runs heidenm.exe. Its entries cover positions 0
        ' to 17, with the probing variant last at 17.
        Exec = "heidenm.exe"
        cmdOK.Enabled = True
        cmdView.Enabled = True
    Case 3
        ' Controller type 6 also runs fadalm.exe, so the Library name alone tells these Dalnenor
        ' entries apart from the ones at index 6.
        Select Case lstController.SelectedIndex
            Case 0
                Library = "GENERIC_3AXIS_DALNENOR"
            Case 1
                Library = "GENERIC_3AXIS_DALNENOR_PRELOAD"
            Case 2
                Library = "GENERIC_3AXIS_DALNENOR_PROBE"
            Case 3
                Library = "GENERIC_4AXIS_DALNENOR_PREPOSITION"
            Case 4
                Library = "GENERIC_4AXIS_DALNENOR_MULTIAXIS"
            Case 5
                Library = "GENERIC_4AXIS_DALNENOR_PREPOSITION_LINEAR_CYLINDRICAL"
            Case 6
                Library = "GENERIC_4AXIS_DALNENOR_MULTIAXIS_LINEAR_CYLINDRICAL"
            Case 7
                Library = "GENERIC_5AXIS_DALNENOR_PREPOSITION"
            Case 8
                Library = "GENERIC_5AXIS_DALNENOR_MULTIAXIS"
            Case 9
                Library = "GENERIC_5AXIS_DALNENOR_PREPOSITION_LINEAR_CYLINDRICAL"
            Case 10
                Library = "GENERIC_5AXIS_DALNENOR_MULTIAXIS_LINEAR_CYLINDRICAL"
            Case 11
                Library = "GENERIC_5AXIS_DALNENOR_WORLD_POSITIONING"
        End Select
        Exec = "fadalm.exe"
        cmdOK.Enabled = True
        cmdView.Enabled = True
    Case 4
        Select Case lstController.SelectedIndex
            Case 0
                Library = "SIEM810M"
            Case 1
                Library = "SIEM840C"
            Case 2
                Library = "SIEM802D"
            Case 3
                Library = "DMG_SIEMENS_840D"
            Case 4
                Library = "SIEMENS840D_TABLETABLE"
            Case 5
                Library = "SIEMENS840D_HEADHEAD"
            Case 6
                Library = "SIEM802D_PROBING"
        End Select
        ' Mill type 4 runs siemensm.exe, while lathe controller type 3 runs siemenst.exe. Each
        ' machine type keeps its own executable even where the library names look alike.
        Exec = "siemensm.exe"
        cmdOK.Enabled = True
        cmdView.Enabled = True
    Case 5
        ' Type 5 has 22 entries, positions 0 to 21. Several of its libraries differ only by a
        ' trailing number or letter, so a shifted list entry would still look plausible but pick
        ' the wrong library.
        Select Case lstController.SelectedIndex
            Case 0
                Library = "GENERIC"
            Case 1
                Library = "FANUCM"
            Case 2
                Library = "HAAS"
            Case 3
                Library = "FANUCOM"
            Case 4
                Library = "MVJUNIOR"
            Case 5
                Library = "ZENRONEX5M"
            Case 6
                Library = "ZENRONEX6M"
            Case 7
                Library = "SEICOSM"
            Case 8
                Library = "HSIEKI_M"
            Case 9
                Library = "SNK5AXIS"
            Case 10
                Library = "GN6M"
            Case 11
                Library = "ZENRONEX7M"
            Case 12
                Library = "ZENRONEX10M"
            Case 13
                Library = "ZENRONEX11M"
            Case 14
                Library = "ZENRONEX11F"
            Case 15
                Library = "ZENRONEX15M"
            Case 16
                Library = "ZENRONEX16M"
            Case 17
                Library = "ZENRONEX3CM"
            Case 18
                Library = "FAN4X"
            Case 19
                Library = "FAN4Y"
            Case 20
                Library = "FAN5AXIS"
            Case 21
                Library = "FANCW5AX"
        End Select
        Exec = "fanucm.exe"
        cmdOK.Enabled = True
        cmdView.Enabled = True
    Case 6
        ' Mill type 6 has five entries, positions 0 to 4. An index of 5 or more leaves Library
        ' unchanged while Exec is still set to fadalm.exe.
        Select Case lstController.SelectedIndex
            Case 0
                Library = "FADALCNC"
            Case 1
                Library = "FAD4X"
            Case 2
                Library = "FAD4Y"
            Case 3
                Library = "FAD5AXIS"
            Case 4
                Library = "FADCW5AX"
        End Select
        Exec = "fadalm.exe"
        cmdOK.Enabled = True
        cmdView.Enabled = True

    End Select
   End If
   ' The lathe block runs only when LatheFlag equals 1 and the lathe option is checked. With any
   ' other LatheFlag value, a lathe selection changes nothing in this handler, and the earlier
   ' Library and Exec stay in place. The mill and mill/turn blocks do not test LatheFlag.
   If LatheFlag = 1 Then
    If optTypeLathe.Checked = True Then
        ' Lathe controller types 0 to 4 are handled. Types 0, 1 and 4 all run fanuct.exe, type 2
        ' runs okumal.exe and type 3 runs siemenst.exe.
        Select Case lstControllerType.SelectedIndex
        Case 0
            ' Positions 0 to 11. The simultaneous B-axis variant sits last, at 11, not beside the
            ' plain B-axis entry at 1, and the list entry must sit at that same last position.
            Select Case lstController.SelectedIndex
                Case 0
                    Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES"
                Case 1
                    Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_BAXIS"
                Case 2
                    Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_MAX_RPM"
                Case 3
                    Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_SUB_SPINDLE"
                Case 4
                    Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_WORK_SUB"
                Case 5
                    Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES-TOOL_SEQ"
                Case 6
                    Library = "GENERIC_2AXIS_ZENRONEX-NO_CANNED_CYCLES"
                Case 7
                    Library = "GENERIC_2AXIS_HAAS"
                Case 8
                    Library = "GENERIC_4AXIS_ZENRONEX-1LINE_CANNED_CYCLES"
                Case 9
                    Library = "GENERIC_4AXIS_ZENRONEX-1LINE_CANNED_CYCLES_SUB_SPINDLE"
                Case 10
                    Library = "GENERIC_4AXIS_ZENRONEX-NO_CANNED_CYCLES"
                Case 11
                    Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_BAXIS_SIMULTANEOUS"
            End Select
            ' Lathe types 0 and 1 share fanuct.exe. Only Library tells the one-line canned-cycle
            ' entries apart from the two-line ones.
            Exec = "fanuct.exe"
            cmdOK.Enabled = True
            cmdView.Enabled = True
        Case 1
            ' Positions 0 to 8. The entries mirror the one-line family's order only in part: there
            ' is no NO_CANNED_CYCLES or HAAS entry, so matching indexes in the two families do not
            ' pick matching variants.
            Select Case lstController.SelectedIndex
                Case 0
                    Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES"
                Case 1
                    Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_BAXIS"
                Case 2
                    Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_MAX_RPM"
                Case 3
                    Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_SUB_SPINDLE"
                Case 4
                    Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_WORK_SUB"
                Case 5
                    Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES-TOOL_SEQ"
                Case 6
                    Library = "GENERIC_4AXIS_ZENRONEX-2LINE_CANNED_CYCLES"
                Case 7
                    Library = "GENERIC_4AXIS_ZENRONEX-2LINE_CANNED_CYCLES_SUB_SPINDLE"
                Case 8
                    Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_BAXIS_SIMULTANEOUS"
            End Select
            Exec = "fanuct.exe"
            cmdOK.Enabled = True
            cmdView.Enabled = True
        Case 2
            Select Case lstController.SelectedIndex
                Case 0
                    Library = "OSP7000L"
                Case 1
                    Library = "LB15OSP3"
                Case 2
                    Library = "LB15OSP5"
                Case 3
                    Library = "LB25OSP5"
                Case 4
                    Library = "OSP22004"
                Case 5
                    Library = "LC30OSP3"
                Case 6
                    Library = "LC30OSP5"
            End Select
            ' Within the lathe block, only controller type 2 runs okumal.exe. Its seven entries
            ' cover positions 0 to 6.
            Exec = "okumal.exe"
            cmdOK.Enabled = True
            cmdView.Enabled = True
        Case 3
            Select Case lstController.SelectedIndex
                Case 0
                    Library = "SIEM810T"
                Case 1
                    Library = "SIEM820T"
                Case 2
                    Library = "SIEM840C_T"
                Case 3
                    Library = "SIEM802D_T"
                Case 4
                    Library = "SIEM840D_T"
            End Select
            ' Positions 0 to 4. An index past 4 leaves Library as it was but still switches Exec
            ' to siemenst.exe.
            Exec = "siemenst.exe"
            cmdOK.Enabled = True
            cmdView.Enabled = True
        Case 4
            ' Type 4 holds 30 entries, positions 0 to 29. It runs the same fanuct.exe as types 0
            ' and 1, so only Library separates these from the generic entries there.
            Select Case lstController.SelectedIndex
                Case 0
                    Library = "GENERICL"
                Case 1
                    Library = "ZENRONEX"
                Case 2
                    Library = "FANUCOT"
                Case 3
                    Library = "FANUCOTA"
                Case 4
                    Library = "FANUCOTC"
                Case 5
                    Library = "FANUCOTF"
                Case 6
                    Library = "FANUCTC"
                Case 7
                    Library = "ZENRONEX3T"
                Case 8
                    Library = "ZENRONEX5T"
                Case 9
                    Library = "ZENRONEX6T"
                Case 10
                    Library = "ZENRONEX10T"
                Case 11
                    Library = "ZENRONEX11T"
                Case 12
                    Library = "ZENRONEX15T"
                Case 13
                    Library = "ZENRONEX16T"
                Case 14
                    Library = "ZENRONEX18T"
                Case 15
                    Library = "ZENRONEX20A"
                Case 16
                    Library = "ZENRONEX21T"
                Case 17
                    Library = "F2000C"
                Case 18
                    Library = "F3000C"
                Case 19
                    Library = "GN3T"
                Case 20
                    Library = "GN6T"
                Case 21
                    Library = "GN6T4A"
                Case 22
                    Library = "HAAS_L"
                Case 23
                    Library = "YAS2000B"
                Case 24
                    Library = "YAS2000G"
                Case 25
                    Library = "YASSL2G2"
                Case 26
                    Library = "YASLX1"
                Case 27
                    Library = "YASLX2"
                Case 28
                    Library = "YASLX3"
                Case 29
                    Library = "MAZAKT32"
            End Select
            Exec = "fanuct.exe"
            cmdOK.Enabled = True
            cmdView.Enabled = True

        End Select
    End If
  End If
  ' The mill/turn block does not depend on LatheFlag, unlike the lathe block above. Because it is
  ' checked last, it overrides anything the earlier blocks set if its condition also holds.
  If optTypeMillTurn.Checked = True Then
    ' Only controller type 0 is handled for mill/turn. Any other type index leaves Library, Exec
    ' and both buttons unchanged.
    Select Case lstControllerType.SelectedIndex
    Case 0
        ' Positions 0 to 14. The simultaneous B-axis entry and the probe entry sit at 13 and 14,
        ' after all the turret-count variants, so the list must place them last as well.
        Select Case lstController.SelectedIndex
            Case 0
                Library = "GENERIC_SINGLE_TURRET_YAXIS_NOWORKCOORD_ZENRONEX"
            Case 1
                Library = "GENERIC_SINGLE_TURRET_NOYAXIS_NOWORKCOORD_ZENRONEX"
            Case 2
                Library = "GENERIC_SINGLE_TURRET_YAXIS_WORKCOORD_ZENRONEX"
            Case 3
                Library = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_ZENRONEX"
            Case 4
                Library = "GENERIC_SINGLE_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX"
            Case 5
                Library = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX"
            Case 6
                Library = "GENERIC_TWO_TURRET_YAXIS_WORKCOORD_ZENRONEX"
            Case 7
                Library = "GENERIC_TWO_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX"
            Case 8
                Library = "GENERIC_TWO_TURRET_BAXIS_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX"
            Case 9
                Library = "GENERIC_THREE_TURRET_YAXIS_WORKCOORD_ZENRONEX"
            Case 10
                Library = "GENERIC_THREE_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX"
            Case 11
                Library = "GENERIC_FOUR_TURRET_YAXIS_WORKCOORD_ZENRONEX"
            Case 12
                Library = "GENERIC_FOUR_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX"
            Case 13
                Library = "GENERIC_SINGLE_TURRET_BAXIS_SIMULTANEOUS_YAXIS_WORKCOORD_ZENRONEX"
            Case 14
                Library = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_PROBE_ZENRONEX"
        End Select
        ' Mill/turn uses its own executable even though every library here is Zenronex-based. Moving
        ' one of these entries into a lathe or mill list would pair it with a different
        ' executable.
        Exec = "belsatro.exe"
        ' As in the other families, the buttons are enabled even when the controller index matched
        ' none of the cases above.
        cmdOK.Enabled = True
        cmdView.Enabled = True
    End Select
  End If

End Sub
End Class
