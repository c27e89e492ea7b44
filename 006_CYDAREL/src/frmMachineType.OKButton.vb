Option Strict Off
Option Explicit On
Partial Friend Class frmMachineType
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the OK button of the post processor select screen. It turns the key held in
    ''' Library into the full path of a template source file and calls LoadExternalPosts for that
    ''' path. Keys are tested in groups. The first two mill groups need MillLegacy = 0 and the two
    ''' legacy mill groups need MillLegacy = 1. The CIN, HH and SIEM mill keys and the SIEM, OSP, LB
    ''' and LC lathe keys are tested whatever the flags are set to. New-style lathe keys need
    ''' LatheLegacy = 0 and legacy lathe keys need LatheLegacy = 1. Mill-turn keys are tested only
    ''' while optTypeMillTurn is checked. A key found in no group, including an empty one, loads
    ''' nothing, and the handler returns without any message.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        '  OK button clicked on post processor select screen
        If MillLegacy = 0 Then

            '  New style milling templates

            If Library = "GENERIC_3AXIS_ZENRONEX" Then
                ' Overwriting the key with the path does two jobs. It hands the path over before
                ' LoadExternalPosts, which is called with no arguments. It also stops later groups
                ' from matching a second time, because every path built here contains a backslash
                ' and no key tested below does. For example, HAAS_VF_3AXIS becomes the application
                ' folder followed by \millsourcetemplates\haas_vf_3axis.src.
                ' My.Application.Info.DirectoryPath has no trailing separator, which is why each
                ' relative part starts with a backslash.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_3axis_zenronex.src"
                ' The handler does not stop after this call. The MillLegacy = 1 test, the DALNENOR
                ' group, the CIN, HH and SIEM chain and both lathe tests still run. Each compares
                ' its keys with whatever Library holds when the call returns.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_3AXIS_ZENRONEX_PRELOAD" Then
                ' The file name is the key lowercased with .src added. This holds for every key in
                ' this group except the four ZENRONEX_4AXIS and ZENRONEX_5AXIS keys below. For
                ' example, GENERIC_3AXIS_ZENRONEX_PRELOAD gives
                ' generic_3axis_zenronex_preload.src.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_3axis_zenronex_preload.src"
                ' Placing this call after the assignment means anything it reads from Library is
                ' already the full path. Swapping the two lines would leave the bare key
                ' GENERIC_3AXIS_ZENRONEX_PRELOAD in Library during the call.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_3AXIS_ZENRONEX_WORK_SUB_COORD" Then
                ' WORK_SUB_COORD appears only with this 3-axis ZENRONEX key. The DALNENOR group
                ' and the 4-axis and 5-axis keys have no such variant, so a key like
                ' GENERIC_3AXIS_DALNENOR_WORK_SUB_COORD matches no branch and loads nothing.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_3axis_zenronex_work_sub_coord.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_ZENRONEX_4AXIS_PREPOSITION" Then
                ' The word order of the key and the file name differ here (ZENRONEX_4AXIS against
                ' 4axis_zenronex), as they do for the next three keys. A file name therefore cannot
                ' be derived from its key by lowercasing, and each mapping has to be written out.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_zenronex_preposition.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_ZENRONEX_4AXIS_MULTIAXIS" Then
                ' PREPOSITION and MULTIAXIS form a pair at both 4 and 5 axes. The last word of
                ' each key passes into the file name unchanged, and only the ZENRONEX and axis
                ' parts swap places: GENERIC_ZENRONEX_4AXIS_MULTIAXIS gives
                ' generic_4axis_zenronex_multiaxis.src.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_zenronex_multiaxis.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_ZENRONEX_5AXIS_PREPOSITION" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_preposition.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_ZENRONEX_5AXIS_MULTIAXIS" Then
                ' The 5-axis pair copies the 4-axis pair exactly, with 5AXIS in place of 4AXIS in
                ' both the key and the file name.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_multiaxis.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_ZENRONEX_WORLD_POSITIONING" Then
                ' Unlike the two 5-axis keys just above, this key already uses the 5AXIS_ZENRONEX
                ' order, so its file name is the key lowercased. A search for 5AXIS_ZENRONEX
                ' across the keys finds this branch and the cylindrical ones, but not the
                ' PREPOSITION and MULTIAXIS pair.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_world_positioning.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX5M" Then
                ' ZENRONEX5M and ZENRONEX7M are also keys in the legacy group below. MillLegacy alone
                ' decides whether they resolve to millsourcetemplates or to
                ' MillZenronexLegacySourceTemplates, so both groups must keep their own MillLegacy
                ' test.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\zenronex5m.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX7M" Then
                ' ZENRONEX7M works like ZENRONEX5M. The other keys of this family (ZENRONEX6M,
                ' ZENRONEX10M, ZENRONEX11M, ZENRONEX11F, ZENRONEX15M, ZENRONEX16M and ZENRONEX3CM)
                ' occur only in the legacy group, so with MillLegacy = 0 they load nothing.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\zenronex7m.src"
                LoadExternalPosts()
            ElseIf Library = "HAAS_VF_3AXIS" Then
                ' The HAAS_VF keys are distinct from the legacy mill key HAAS, so none of them
                ' reaches a haas.src file. With MillLegacy = 1 this group is skipped, and no later
                ' group lists a HAAS_VF key, so these selections then load nothing.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\haas_vf_3axis.src"
                LoadExternalPosts()
            ElseIf Library = "HAAS_VF_4AXIS" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\haas_vf_4axis.src"
                LoadExternalPosts()
            ElseIf Library = "HAAS_VF_5AXIS" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\haas_vf_5axis.src"
                LoadExternalPosts()
            ElseIf Library = "HAAS_VF_RTCP" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\haas_vf_rtcp.src"
                ' Each HAAS_VF key, RTCP included, maps to the key lowercased in
                ' millsourcetemplates. Adding another HAAS_VF variant needs both a new branch here
                ' and a file of that name in that folder.
                LoadExternalPosts()
            ElseIf Library = "HAAS_UMC750" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\haas_umc750.src"
                ' HAAS_UMC750 has no VF part and no axis count. It still sits in this MillLegacy =
                ' 0 group, so it also loads nothing when MillLegacy is 1.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_3AXIS_ZENRONEX_PROBE" Then
                ' This PROBE key keeps the word PROBE in its file name. On the mill side, only
                ' HH2500_PROBING and SIEM802D_PROBING shorten the word, giving hh2500_probe.src
                ' and siemens802d_probe.src.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_3axis_zenronex_probe.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX_PREPOSITION_LINEAR_CYLINDRICAL" Then
                ' Twelve cylindrical keys follow. Each combines 4AXIS or 5AXIS, PREPOSITION or
                ' MULTIAXIS, and LINEAR or ANGULAR. They use the 4AXIS_ZENRONEX order, so each
                ' file name is the key lowercased. ANGULAR is listed only for ZENRONEX.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_zenronex_preposition_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX_PREPOSITION_ANGULAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_zenronex_preposition_angular_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_HAAS_PREPOSITION_LINEAR_CYLINDRICAL" Then
                ' HAAS appears among the cylindrical keys only with LINEAR. A key such as
                ' GENERIC_4AXIS_HAAS_PREPOSITION_ANGULAR_CYLINDRICAL matches no branch in this
                ' handler and loads nothing.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_haas_preposition_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX_MULTIAXIS_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_zenronex_multiaxis_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX_MULTIAXIS_ANGULAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_zenronex_multiaxis_angular_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_HAAS_MULTIAXIS_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_haas_multiaxis_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_ZENRONEX_PREPOSITION_LINEAR_CYLINDRICAL" Then
                ' The 5-axis cylindrical block repeats the 4-axis block key for key, six keys
                ' each, with 5AXIS in place of 4AXIS. A variant added to one block is not picked
                ' up by the other.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_preposition_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_ZENRONEX_PREPOSITION_ANGULAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_preposition_angular_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_HAAS_PREPOSITION_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_haas_preposition_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_multiaxis_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_ANGULAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_multiaxis_angular_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_HAAS_MULTIAXIS_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_haas_multiaxis_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_ZENRONEX_MULTIAXIS_EULER_ANGLES" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_zenronex_multiaxis_euler_angles.src"
                ' EULER_ANGLES is the last branch of this group. A MillLegacy = 0 key that reaches
                ' the End If unmatched is tested next against the DALNENOR group, then against the
                ' CIN, HH and SIEM chain.
                LoadExternalPosts()
            End If
        End If

        ' This is a separate If, not an ElseIf of the group above, so it is tested after that
        ' group as well. It matches only when MillLegacy is exactly 1. A MillLegacy value other
        ' than 0 or 1 skips all four of the flag-guarded mill groups.
        If MillLegacy = 1 Then

            ' Legacy style templates

            If Library = "GENERIC" Then
                ' Legacy mill and legacy lathe folders share file names (generic_zenronex.src,
                ' haas.src, zenronex3000c.src). The key, not the file name, picks the folder: GENERIC
                ' against GENERICL, HAAS against HAAS_L, and ZENRONEX3CM against F3000C. These keys
                ' must stay distinct.
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\generic_zenronex.src"
                ' In this group only HAAS, FANUCOM and the ZENRONEX5M to ZENRONEX16M keys other
                ' than ZENRONEX6M map to the key lowercased. Every other key here, GENERIC
                ' included, has its file name written out by hand.
                LoadExternalPosts()
            ElseIf Library = "FANUCM" Then
                ' The key and the file name share no common form here, so the file name must be
                ' kept in step with the key by hand.
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex_compatible.src"
                LoadExternalPosts()
            ElseIf Library = "HAAS" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\haas.src"
                LoadExternalPosts()
            ElseIf Library = "FANUCOM" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\fanucom.src"
                LoadExternalPosts()
            ElseIf Library = "MVJUNIOR" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\fanucom_mvjunior.src"
                ' MVJUNIOR loads fanucom_mvjunior.src. That name shares the fanucom stem with the
                ' FANUCOM branch above, but the key shares nothing with FANUCOM. The two branches
                ' are independent, and each names its own file.
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX5M" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex5m.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX6M" Then
                ' ZENRONEX6M, SEICOSM, HSIEKI_M and SNK5AXIS all read files whose names begin with
                ' zenronex6m_, but only ZENRONEX6M has that text in its key. To find every key
                ' that uses one of these files, search the file names, not the keys.
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex6m_moriseiki.src"
                LoadExternalPosts()
            ElseIf Library = "SEICOSM" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex6m_seikiseicos.src"
                LoadExternalPosts()
            ElseIf Library = "HSIEKI_M" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex6m_hitachiseiki.src"
                LoadExternalPosts()
            ElseIf Library = "SNK5AXIS" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex6m_snk5axis.src"
                LoadExternalPosts()
            ElseIf Library = "GN6M" Then
                ' GN6M loads generalnumeric_6m.src. The legacy lathe keys GN3T, GN6T and GN6T4A
                ' load names that begin with general_numeric_, which has an extra underscore. The
                ' mill and lathe GN mappings do not share one spelling.
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\generalnumeric_6m.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX7M" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex7m.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX10M" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex10m.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX11M" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex11m.src"
                ' ZENRONEX11F is the only key in this family that ends in F rather than M. It
                ' still maps to its key lowercased, zenronex11f.src.
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX11F" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex11f.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX15M" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex15m.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX16M" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex16m.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX3CM" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\zenronex3000c.src"
                ' The key shortens 3000C to 3C and adds M, while the file name spells out 3000c
                ' with no m. A search for 3000 finds this file name but not this key.
                LoadExternalPosts()
            ElseIf Library = "FAN4X" Then
                ' The 4X, 4Y, 5AXIS and CW5AX endings recur under the FAD, CIN and HH prefixes.
                ' Each prefix maps to its own file. Only the FAN and FAD variants depend on
                ' MillLegacy.
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\generic_zenronex_4thaxis_aboutx.src"
                LoadExternalPosts()
            ElseIf Library = "FAN4Y" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\generic_zenronex_4thaxis_abouty.src"
                ' FAN4Y differs from FAN4X only in its last letter. That letter becomes the aboutx
                ' or abouty ending after 4thaxis in the file name, and the FAD, CIN and HH axis
                ' keys use the same x and y endings.
                LoadExternalPosts()
            ElseIf Library = "FAN5AXIS" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\generic_zenronex_5axis.src"
                LoadExternalPosts()
            ElseIf Library = "FANCW5AX" Then
                Library = My.Application.Info.DirectoryPath & "\MillZenronexLegacySourceTemplates\generic_zenronex_camworks_5axis.src"
                ' CW5AX in the key is written out as camworks_5axis in the file name. This applies
                ' to FANCW5AX here and likewise to FADCW5AX, CINCW5AX and HHCW5AX in later groups.
                LoadExternalPosts()
            End If
        End If

        ' The DALNENOR new-style keys occur in no earlier group. With MillLegacy = 0, such a key
        ' passes the first group unmatched, skips the legacy group, and is resolved here, so
        ' splitting the groups does not change which template is chosen.
        If MillLegacy = 0 Then

            '  New style templates

            If Library = "GENERIC_3AXIS_DALNENOR" Then
                ' Every key in this group uses the GENERIC_nAXIS_DALNENOR order, so each file name
                ' is the key lowercased with .src added. For example,
                ' GENERIC_4AXIS_DALNENOR_MULTIAXIS gives generic_4axis_dalnenor_multiaxis.src.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_3axis_dalnenor.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_3AXIS_DALNENOR_PRELOAD" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_3axis_dalnenor_preload.src"
                ' As with ZENRONEX, PRELOAD and PROBE are listed for DALNENOR only at 3 axes. A
                ' 4-axis or 5-axis key with either ending matches no branch.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_3AXIS_DALNENOR_PROBE" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_3axis_dalnenor_probe.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_DALNENOR_PREPOSITION" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_dalnenor_preposition.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_DALNENOR_MULTIAXIS" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_dalnenor_multiaxis.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_DALNENOR_PREPOSITION_LINEAR_CYLINDRICAL" Then
                ' Only the LINEAR cylindrical variants are listed for DALNENOR, at both 4 and 5
                ' axes. An ANGULAR DALNENOR key matches no branch and loads nothing, even with
                ' MillLegacy = 0.
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_dalnenor_preposition_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_DALNENOR_MULTIAXIS_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_4axis_dalnenor_multiaxis_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_DALNENOR_PREPOSITION" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_dalnenor_preposition.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_DALNENOR_MULTIAXIS" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_dalnenor_multiaxis.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_DALNENOR_PREPOSITION_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_dalnenor_preposition_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_DALNENOR_MULTIAXIS_LINEAR_CYLINDRICAL" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_dalnenor_multiaxis_linear_cylindrical.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_5AXIS_DALNENOR_WORLD_POSITIONING" Then
                Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\generic_5axis_dalnenor_world_positioning.src"
                ' WORLD_POSITIONING exists for both DALNENOR and ZENRONEX, at 5 axes only, and
                ' follows the same key-to-file rule in each group.
                LoadExternalPosts()
            End If
        End If

        ' These legacy FAD keys are also tested only when MillLegacy is exactly 1. Their files are
        ' read from MillDalnenorLegacySourceTemplates, a folder separate from
        ' MillZenronexLegacySourceTemplates.
        If MillLegacy = 1 Then

            ' Legacy style templates

            If Library = "FADALCNC" Then
                ' The file name adds 88 to the key. The four FAD keys below replace FAD with
                ' fadalcnc in their file names, so FAD4X gives fadalcnc_4thaxis_aboutx.src.
                Library = My.Application.Info.DirectoryPath & "\MillDalnenorLegacySourceTemplates\fadalcnc88.src"
                ' With MillLegacy = 1, this group runs after the ZENRONEX legacy group. The FAD
                ' keys here and the FAN keys there share no whole key, so a given key can match in
                ' at most one of the two groups.
                LoadExternalPosts()
            ElseIf Library = "FAD4X" Then
                Library = My.Application.Info.DirectoryPath & "\MillDalnenorLegacySourceTemplates\fadalcnc_4thaxis_aboutx.src"
                LoadExternalPosts()
            ElseIf Library = "FAD4Y" Then
                Library = My.Application.Info.DirectoryPath & "\MillDalnenorLegacySourceTemplates\fadalcnc_4thaxis_abouty.src"
                LoadExternalPosts()
            ElseIf Library = "FAD5AXIS" Then
                Library = My.Application.Info.DirectoryPath & "\MillDalnenorLegacySourceTemplates\fadalcnc_5axis.src"
                LoadExternalPosts()
            ElseIf Library = "FADCW5AX" Then
                Library = My.Application.Info.DirectoryPath & "\MillDalnenorLegacySourceTemplates\fadalcnc_camworks_5axis.src"
                LoadExternalPosts()
            End If
        End If

        '  New style templates

        If Library = "CINACR2" Then
            ' No MillLegacy test guards this chain, so these keys resolve to millsourcetemplates
            ' whichever style is set. The new-style lathe group further down is an ElseIf of this
            ' chain, not a separate If.
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_acramatic2.src"
            ' CIN keys load files whose names start with veltabex_, and the part after CIN is
            ' rewritten by hand. CINACR2 gives veltabex_acramatic2.src, and CIN850M gives
            ' veltabex_acramatic850.src, dropping the trailing M.
            LoadExternalPosts()
        ElseIf Library = "CINACR3" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_acramatic3.src"
            LoadExternalPosts()
        ElseIf Library = "CINACR8D" Then
            ' This file name keeps an uppercase D, unlike the other names in this folder. It is
            ' passed on exactly as written here.
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_acramatic8D.src"
            LoadExternalPosts()
        ElseIf Library = "CIN_B_B" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_bigblue.src"
            ' CIN_B_B loads veltabex_bigblue.src. Nothing in the key spells out the file name, so
            ' this pair can only be kept in step by hand.
            LoadExternalPosts()
        ElseIf Library = "CIN850M" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_acramatic850.src"
            LoadExternalPosts()
        ElseIf Library = "CIN900V2" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_acramatic900.src"
            ' CIN900V2 loads veltabex_acramatic900.src. The V2 in the key does not appear in the
            ' file name.
            LoadExternalPosts()
        ElseIf Library = "CIN2100" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_acramatic2100.src"
            LoadExternalPosts()
        ElseIf Library = "CIN1250M" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_acramatic1250.src"
            LoadExternalPosts()
        ElseIf Library = "CIN4X" Then
            ' The CIN 4X, 4Y, 5AXIS and CW5AX keys load files named veltabex_2100_ followed by the
            ' axis ending. These file names carry the same 2100 as CIN2100, although the keys do
            ' not.
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_2100_4thaxis_aboutx.src"
            LoadExternalPosts()
        ElseIf Library = "CIN4Y" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_2100_4thaxis_abouty.src"
            LoadExternalPosts()
        ElseIf Library = "CIN5AXIS" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_2100_5axis.src"
            LoadExternalPosts()
        ElseIf Library = "CINCW5AX" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\veltabex_2100_camworks_5axis.src"
            LoadExternalPosts()
        ElseIf Library = "HH135" Then
            ' HH135 loads hh135_2axis.src. For HH145, the suffix depends on the key: HH145_2 gives
            ' hh145_2axis.src, while plain HH145 gives hh145_3axis.src. So _2 in a key maps to
            ' _2axis in the file, and no suffix maps to _3axis.
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh135_2axis.src"
            LoadExternalPosts()
        ElseIf Library = "HH145_2" Then
            ' Keys are compared as whole strings, so pairs such as HH145 and HH145_2, HH151 and
            ' HH151ISO, or HH2500 and HH2500_PROBING never catch each other, whatever their order.
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh145_2axis.src"
            LoadExternalPosts()
        ElseIf Library = "HH145" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh145_3axis.src"
            LoadExternalPosts()
        ElseIf Library = "HH151" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh151.src"
            ' HH151 through HH426, apart from the ISO keys, load the key lowercased, such as
            ' hh151.src.
            LoadExternalPosts()
        ElseIf Library = "HH155" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh155.src"
            LoadExternalPosts()
        ElseIf Library = "HH232" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh232.src"
            LoadExternalPosts()
        ElseIf Library = "HH355" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh355.src"
            LoadExternalPosts()
        ElseIf Library = "HH360" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh360.src"
            LoadExternalPosts()
        ElseIf Library = "HH415" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh415.src"
            LoadExternalPosts()
        ElseIf Library = "HH2500" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh2500.src"
            LoadExternalPosts()
        ElseIf Library = "HH151ISO" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh151_iso.src"
            ' An underscore is added before iso in the file name, so HH151ISO gives hh151_iso.src
            ' and HH155ISO gives hh155_iso.src.
            LoadExternalPosts()
        ElseIf Library = "HH155ISO" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh155_iso.src"
            LoadExternalPosts()
        ElseIf Library = "HH426" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh426.src"
            LoadExternalPosts()
        ElseIf Library = "HH4X" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh_4thaxis_aboutx.src"
            ' The HH axis keys add an underscore after hh in the file name, so HH4X gives
            ' hh_4thaxis_aboutx.src.
            LoadExternalPosts()
        ElseIf Library = "HH4Y" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh_4thaxis_abouty.src"
            LoadExternalPosts()
        ElseIf Library = "HH5AXIS" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh_5axis.src"
            LoadExternalPosts()
        ElseIf Library = "HHCW5AX" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh_camworks_5axis.src"
            LoadExternalPosts()
        ElseIf Library = "HH2500_PROBING" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\hh2500_probe.src"
            LoadExternalPosts()
        ElseIf Library = "SIEM810M" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\siemens810m.src"
            ' SIEM in a mill key becomes siemens in the file name, so SIEM810M gives
            ' siemens810m.src.
            LoadExternalPosts()
        ElseIf Library = "SIEM840C" Then
            ' The mill key SIEM840C and the lathe key SIEM840C_T both point to a file named
            ' siemens840c.src, in different folders. SIEM802D and SIEM802D_T work the same way.
            ' The _T suffix is the only thing that keeps each pair apart.
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\siemens840c.src"
            LoadExternalPosts()
        ElseIf Library = "SIEM802D" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\siemens802d.src"
            LoadExternalPosts()
        ElseIf Library = "DMG_SIEMENS_840D" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\siemens840d_dmg_4thaxis.src"
            ' DMG_SIEMENS_840D moves DMG behind siemens840d and adds 4thaxis, giving
            ' siemens840d_dmg_4thaxis.src.
            LoadExternalPosts()
        ElseIf Library = "SIEMENS840D_TABLETABLE" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\siemens840d_tabletable_5axis.src"
            ' SIEMENS840D_TABLETABLE and SIEMENS840D_HEADHEAD spell SIEMENS in full in the key.
            ' Their file names add _5axis, which the keys do not carry.
            LoadExternalPosts()
        ElseIf Library = "SIEMENS840D_HEADHEAD" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\siemens840d_headhead_5axis.src"
            LoadExternalPosts()
        ElseIf Library = "SIEM802D_PROBING" Then
            Library = My.Application.Info.DirectoryPath & "\millsourcetemplates\siemens802d_probe.src"
            ' SIEM802D_PROBING is the last mill branch in this chain. The next ElseIf tests
            ' LatheLegacy instead of Library, so a key that misses every mill key here drops
            ' straight to the lathe tests.
            LoadExternalPosts()

            ' Lathe

        ElseIf LatheLegacy = 0 Then
            ' This branch is reached only when Library matched none of the mill keys in the chain
            ' above, and then only when LatheLegacy is 0. A legacy lathe key with LatheLegacy at 0
            ' matches nothing here and is skipped again by the LatheLegacy = 1 test below.
            If Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES" Then
                ' Most lathe file names are the key in lowercase, so
                ' GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES becomes
                ' lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles.src. The hyphens
                ' are part of both the key and the file name.
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_BAXIS" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles_baxis.src"
                ' The BAXIS, BAXIS_SIMULTANEOUS, MAX_RPM, SUB_SPINDLE and WORK_SUB variants each
                ' extend the base key with an underscore. The file name carries the same
                ' extension.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_BAXIS_SIMULTANEOUS" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles_baxis_simultaneous.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_MAX_RPM" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles_max_rpm.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_SUB_SPINDLE" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles_sub_spindle.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES_WORK_SUB" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles_work_sub.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-1LINE_CANNED_CYCLES-TOOL_SEQ" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-1line_canned_cycles-tool_seq.src"
                ' -TOOL_SEQ is joined with a hyphen, while the other variants use an underscore.
                ' Both the key and the file name keep the hyphen, so a key written with _TOOL_SEQ
                ' matches no branch.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-NO_CANNED_CYCLES" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-no_canned_cycles.src"
                ' NO_CANNED_CYCLES is joined with a hyphen, as 1LINE and 2LINE are. It has no
                ' suffixed variants at either 2 or 4 axes.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_HAAS" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_haas.src"
                ' GENERIC_2AXIS_HAAS is the only HAAS key in the new-style lathe group. It reads
                ' generic_2axis_haas.src from lathesourcetemplates, not a file named haas.src.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX-1LINE_CANNED_CYCLES" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_4axis_zenronex-1line_canned_cycles.src"
                ' At 4 axes, only the plain and SUB_SPINDLE forms are listed for 1LINE, and the
                ' same is true for 2LINE below. Any other 4-axis variant matches no branch.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX-1LINE_CANNED_CYCLES_SUB_SPINDLE" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_4axis_zenronex-1line_canned_cycles_sub_spindle.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX-NO_CANNED_CYCLES" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_4axis_zenronex-no_canned_cycles.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-2line_canned_cycles.src"
                ' The 2LINE keys repeat the seven 2-axis 1LINE forms (plain, BAXIS,
                ' BAXIS_SIMULTANEOUS, MAX_RPM, SUB_SPINDLE, WORK_SUB and -TOOL_SEQ), with 1LINE
                ' replaced by 2LINE in both the key and the file name.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_BAXIS" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-2line_canned_cycles_baxis.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_BAXIS_SIMULTANEOUS" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-2line_canned_cycles_baxis_simultaneous.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_MAX_RPM" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-2line_canned_cycles_max_rpm.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_SUB_SPINDLE" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-2line_canned_cycles_sub_spindle.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES_WORK_SUB" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-2line_canned_cycles_work_sub.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_2AXIS_ZENRONEX-2LINE_CANNED_CYCLES-TOOL_SEQ" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_2axis_zenronex-2line_canned_cycles-tool_seq.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX-2LINE_CANNED_CYCLES" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_4axis_zenronex-2line_canned_cycles.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_4AXIS_ZENRONEX-2LINE_CANNED_CYCLES_SUB_SPINDLE" Then
                Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\generic_4axis_zenronex-2line_canned_cycles_sub_spindle.src"
                ' This key closes the new-style lathe chain. A lathe key that misses every branch
                ' up to here is still tested against the Siemens and OSP lathe chain further down.
                LoadExternalPosts()
            End If
        End If

        ' This is a separate If that runs after the new-style lathe chain. It matches only when
        ' LatheLegacy is exactly 1, and every file in it is read from
        ' LatheZenronexLegacySourceTemplates.
        If LatheLegacy = 1 Then
            ' With LatheLegacy = 1, the new-style lathe branch above was skipped, so a key such as
            ' FANUCOT reaches this chain after failing every mill comparison. MillLegacy and
            ' LatheLegacy are read separately, so a legacy lathe key loads here whatever
            ' MillLegacy holds.
            If Library = "GENERICL" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\generic_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex_compatible.src"
                ' ZENRONEX loads zenronex_compatible.src, the same file name that FANUCM reaches
                ' in MillZenronexLegacySourceTemplates. Only the folder keeps the two apart.
                LoadExternalPosts()
            ElseIf Library = "FANUCOT" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\fanucot.src"
                ' FANUCOT, FANUCOTA, FANUCOTC and FANUCOTF differ only in a trailing letter. Each
                ' loads its own key lowercased, such as fanucota.src.
                LoadExternalPosts()
            ElseIf Library = "FANUCOTA" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\fanucota.src"
                LoadExternalPosts()
            ElseIf Library = "FANUCOTC" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\fanucotc.src"
                LoadExternalPosts()
            ElseIf Library = "FANUCOTF" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\fanucotf.src"
                LoadExternalPosts()
            ElseIf Library = "FANUCTC" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\fanuctc.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX3T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex3t.src"
                ' ZENRONEX3T through ZENRONEX21T load the key lowercased. ZENRONEX20A is the one
                ' key in this run that ends in A rather than T, and it maps to zenronex20a.src.
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX5T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex5t.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX6T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex6t.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX10T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex10t.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX11T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex11t.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX15T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex15t.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX16T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex16t.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX18T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex18t.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX20A" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex20a.src"
                LoadExternalPosts()
            ElseIf Library = "ZENRONEX21T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex21t.src"
                LoadExternalPosts()
            ElseIf Library = "F2000C" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex2000c.src"
                ' The F in F2000C and F3000C becomes zenronex in the file name, so F2000C gives
                ' zenronex2000c.src. These two are the only legacy lathe keys rewritten this way.
                LoadExternalPosts()
            ElseIf Library = "F3000C" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\zenronex3000c.src"
                LoadExternalPosts()
            ElseIf Library = "GN3T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\general_numeric_3t.src"
                ' GN becomes general_numeric_ here, so GN3T gives general_numeric_3t.src.
                LoadExternalPosts()
            ElseIf Library = "GN6T" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\general_numeric_6t.src"
                LoadExternalPosts()
            ElseIf Library = "GN6T4A" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\general_numeric_6t_4axis.src"
                ' GN6T4A splits its trailing 4A into _4axis, giving general_numeric_6t_4axis.src.
                LoadExternalPosts()
            ElseIf Library = "HAAS_L" Then
                ' HAAS_L is distinct from the legacy mill key HAAS even though both files are
                ' named haas.src. If the keys were the same, the mill group would claim the key
                ' first whenever MillLegacy is 1.
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\haas.src"
                LoadExternalPosts()
            ElseIf Library = "YAS2000B" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\yasnac2000b.src"
                ' YAS becomes yasnac in the file name, so YAS2000B gives yasnac2000b.src. The
                ' YASLX keys below follow the same rewrite, so YASLX1 gives yasnaclx1.src.
                LoadExternalPosts()
            ElseIf Library = "YAS2000G" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\yasnac2000g.src"
                LoadExternalPosts()
            ElseIf Library = "YASSL2G2" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\yasnac2000g_moriseiki.src"
                ' YASSL2G2 shares the yasnac2000g stem with YAS2000G, but it loads a separate file
                ' that adds _moriseiki. The two selections do not share a template.
                LoadExternalPosts()
            ElseIf Library = "YASLX1" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\yasnaclx1.src"
                LoadExternalPosts()
            ElseIf Library = "YASLX2" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\yasnaclx2.src"
                LoadExternalPosts()
            ElseIf Library = "YASLX3" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\yasnaclx3.src"
                LoadExternalPosts()
            ElseIf Library = "MAZAKT32" Then
                Library = My.Application.Info.DirectoryPath & "\LatheZenronexLegacySourceTemplates\mazakt32.src"
                ' MAZAKT32 closes the legacy lathe group, and its file name is the key lowercased.
                LoadExternalPosts()
            End If
        End If

        '  New style templates

        If Library = "SIEM810T" Then
            ' Like the CIN, HH and SIEM mill chain, these lathe keys are tested without any legacy
            ' flag. The mill-turn branch below is an ElseIf of this chain, so it is reached only
            ' when none of these lathe keys matched.
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\siemens810t.src"
            ' SIEM810T and SIEM820T rewrite SIEM as siemens in the lathe folder, as the mill SIEM
            ' keys do in millsourcetemplates.
            LoadExternalPosts()
        ElseIf Library = "SIEM820T" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\siemens820t.src"
            LoadExternalPosts()
        ElseIf Library = "SIEM840C_T" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\siemens840c.src"
            LoadExternalPosts()
        ElseIf Library = "SIEM802D_T" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\siemens802d.src"
            LoadExternalPosts()
        ElseIf Library = "SIEM840D_T" Then
            ' SIEM840D_T loads siemens840d.src from lathesourcetemplates. No mill branch loads a
            ' file with that plain name, since each mill 840D file name adds dmg, tabletable or
            ' headhead.
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\siemens840d.src"
            LoadExternalPosts()
        ElseIf Library = "OSP7000L" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\lorvelio_osp7000.src"
            ' OSP7000L loads lorvelio_osp7000.src. The trailing L of the key does not appear in
            ' the file name.
            LoadExternalPosts()
        ElseIf Library = "LB15OSP3" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\lorvelio_osp3000_lb15.src"
            ' In the LB and LC keys, the digit after OSP becomes that digit followed by 000, and
            ' the machine part moves after it. LB15OSP3 gives lorvelio_osp3000_lb15.src, and
            ' LB15OSP5 gives lorvelio_osp5000_lb15.src.
            LoadExternalPosts()
        ElseIf Library = "LB15OSP5" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\lorvelio_osp5000_lb15.src"
            LoadExternalPosts()
        ElseIf Library = "LB25OSP5" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\lorvelio_osp5000_lb25.src"
            LoadExternalPosts()
        ElseIf Library = "OSP22004" Then
            ' OSP22004 runs 2200 and 4 together, and the file name splits them as
            ' lorvelio_osp2200_4axis.src.
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\lorvelio_osp2200_4axis.src"
            LoadExternalPosts()
        ElseIf Library = "LC30OSP3" Then
            ' Both LC30 keys add _4axis to the file name, although their keys carry no axis count.
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\lorvelio_osp3000_lc30_4axis.src"
            LoadExternalPosts()
        ElseIf Library = "LC30OSP5" Then
            Library = My.Application.Info.DirectoryPath & "\lathesourcetemplates\lorvelio_osp5000_lc30_4axis.src"
            LoadExternalPosts()

        ElseIf optTypeMillTurn.Checked Then

            ' Mill Turn

            If Library = "GENERIC_SINGLE_TURRET_YAXIS_NOWORKCOORD_ZENRONEX" Then
                ' Mill-turn keys are the only ones gated by a control on this form. With
                ' optTypeMillTurn unchecked, these keys load nothing. Their templates are read
                ' from MillTurnSourceTemplates.
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_yaxis_noworkcoord_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_SINGLE_TURRET_NOYAXIS_NOWORKCOORD_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_noyaxis_noworkcoord_zenronex.src"
                ' NOYAXIS and NOWORKCOORD appear only with SINGLE_TURRET keys. Every two-, three-
                ' and four-turret key uses YAXIS_WORKCOORD. Each file name here is the key
                ' lowercased.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_SINGLE_TURRET_YAXIS_WORKCOORD_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_yaxis_workcoord_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_baxis_yaxis_workcoord_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_SINGLE_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_yaxis_workcoord_subspindle_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_baxis_yaxis_workcoord_subspindle_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_TWO_TURRET_YAXIS_WORKCOORD_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_two_turret_yaxis_workcoord_zenronex.src"
                ' Turret counts are spelled out as TWO, THREE and FOUR. Each count has a plain
                ' form and a SUBSPINDLE form, and only the two-turret case also has a BAXIS
                ' SUBSPINDLE form.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_TWO_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_two_turret_yaxis_workcoord_subspindle_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_TWO_TURRET_BAXIS_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_two_turret_baxis_yaxis_workcoord_subspindle_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_THREE_TURRET_YAXIS_WORKCOORD_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_three_turret_yaxis_workcoord_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_THREE_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_three_turret_yaxis_workcoord_subspindle_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_FOUR_TURRET_YAXIS_WORKCOORD_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_four_turret_yaxis_workcoord_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_FOUR_TURRET_YAXIS_WORKCOORD_SUBSPINDLE_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_four_turret_yaxis_workcoord_subspindle_zenronex.src"
                LoadExternalPosts()
            ElseIf Library = "GENERIC_SINGLE_TURRET_BAXIS_SIMULTANEOUS_YAXIS_WORKCOORD_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_baxis_simultaneous_yaxis_workcoord_zenronex.src"
                ' BAXIS_SIMULTANEOUS exists here only for the single-turret key. The new-style
                ' lathe keys also use it, but there it follows CANNED_CYCLES.
                LoadExternalPosts()
            ElseIf Library = "GENERIC_SINGLE_TURRET_BAXIS_YAXIS_WORKCOORD_PROBE_ZENRONEX" Then
                Library = My.Application.Info.DirectoryPath & "\MillTurnSourceTemplates\generic_single_turret_baxis_yaxis_workcoord_probe_zenronex.src"
                ' PROBE is the last mill-turn key. Only these mill-turn keys depend on
                ' optTypeMillTurn. With it checked, the mill and lathe keys above still load from
                ' their own folders under the same flag tests.
                LoadExternalPosts()
            End If
        End If

        ' Every group has been tested by this point. A key that matched nowhere leaves Library
        ' exactly as it came in.
        Exit Sub
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        Resume Next

    End Sub

End Class
