' Five CheckedChanged handlers on the form share one list box, MillSectionList, and rebuild its
' items whenever one of five options changes state: rapid moves, feed moves, drill positioning
' rapids, canned drilling cycles, or spindle operations. Each handler empties the list first and
' refills it only while its own option is checked, so the list holds entries from at most one
' category at a time. Which entries appear within a category depends on checkboxes such as
' chkLiveYaxis, chkMillAdvancedEntryRetract, chkODCylindrical, chkFacePolar,
' chkAllowBaxisOffsetRear and chkGunCannedCycle, read at the moment the handler runs. The items
' are plain strings appended in a fixed order, so the text of each Add call is exactly the entry
' the list holds.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    'OP Routine Location============================================================================================================================
    'Mill_Rapid 
    Private Sub optMillRapid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMillRapid.CheckedChanged
        ' Clearing runs before the Checked test, so the handler empties the list both when this
        ' option turns on and when it turns off, and only the on case refills it. Because each
        ' handler here clears the same list, the entries left are those of whichever handler last
        ' ran with its option checked.
        MillSectionList.Items.Clear()
        ' Rapid entries come in groups by surface and mode: OD fixed, OD free, OD cylindrical,
        ' face fixed, face free, face polar, B axis, then two 5axis entries. Worked count: with
        ' every checkbox off, only the OD free group (7 entries), the face free group (7) and the
        ' two 5axis entries are added, giving 16 items. Checking chkMillAdvancedEntryRetract alone
        ' adds 12 to each free group, giving 40.
        If optMillRapid.Checked Then
            ' chkLiveYaxis gates both fixed groups of this handler, this OD one and the face one
            ' further down. When it is off, neither fixed group appears, while the free groups are
            ' still added.
            If chkLiveYaxis.Checked Then
                ' Each group starts with the same five base entries: a down move, a first down
                ' move, an up move, a last up move and a plain rapid. A From TC entry follows. The
                ' OD fixed, OD free, face fixed, face free and B axis groups also end with a To TC
                ' entry.
                MillSectionList.Items.Add("Rapid X Down OD Fixed")
                MillSectionList.Items.Add("First Rapid X Down OD Fixed")
                MillSectionList.Items.Add("Rapid X Up OD Fixed")
                MillSectionList.Items.Add("Last Rapid X Up OD Fixed")
                MillSectionList.Items.Add("Rapid OD Fixed")
                ' The advanced entry/retract block adds six entries, one per single axis and one
                ' per axis pair. It sits between the plain rapid entry and the From TC entry, so
                ' checking it inserts entries in the middle of the group rather than at its end.
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid X OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid Y OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid XZ OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid XY OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid YZ OD Fixed Mill")
                End If
                ' A second advanced block of six From TC variants follows this entry. A fully
                ' enabled fixed group therefore holds 5 + 6 + 1 + 6 + 1 = 19 entries, against 7
                ' with the advanced option off.
                MillSectionList.Items.Add("Rapid From TC OD Fixed")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z From TC OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid X From TC OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid Y From TC OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid XZ From TC OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid XY From TC OD Fixed Mill")
                    MillSectionList.Items.Add("Rapid YZ From TC OD Fixed Mill")
                End If
                MillSectionList.Items.Add("Rapid To TC OD Fixed")
            End If

            ' The OD free group is added regardless of chkLiveYaxis, so the list is never empty
            ' while the rapid option is checked.
            MillSectionList.Items.Add("Rapid X Down OD Free")
            MillSectionList.Items.Add("First Rapid X Down OD Free")
            MillSectionList.Items.Add("Rapid X Up OD Free")
            MillSectionList.Items.Add("Last Rapid X Up OD Free")
            MillSectionList.Items.Add("Rapid OD Free")
            ' Free groups name the C axis where fixed groups name Y, so their axis pairs become
            ' XZ, XC and CZ instead of XZ, XY and YZ.
            If chkMillAdvancedEntryRetract.Checked Then
                MillSectionList.Items.Add("Rapid Z OD Free Mill")
                MillSectionList.Items.Add("Rapid X OD Free Mill")
                MillSectionList.Items.Add("Rapid C OD Free Mill")
                MillSectionList.Items.Add("Rapid XZ OD Free Mill")
                MillSectionList.Items.Add("Rapid XC OD Free Mill")
                MillSectionList.Items.Add("Rapid CZ OD Free Mill")
            End If
            MillSectionList.Items.Add("Rapid From TC OD Free")
            If chkMillAdvancedEntryRetract.Checked Then
                MillSectionList.Items.Add("Rapid Z From TC OD Free Mill")
                MillSectionList.Items.Add("Rapid X From TC OD Free Mill")
                MillSectionList.Items.Add("Rapid C From TC OD Free Mill")
                MillSectionList.Items.Add("Rapid XZ From TC OD Free Mill")
                MillSectionList.Items.Add("Rapid XC From TC OD Free Mill")
                MillSectionList.Items.Add("Rapid CZ From TC OD Free Mill")
            End If
            MillSectionList.Items.Add("Rapid To TC OD Free")
            ' The cylindrical group ends at its From TC entry with no To TC entry, so it holds 6
            ' entries, or 18 with the advanced option. Its advanced entries list Z, X, C, XZ, XY
            ' and YZ and carry no Mill suffix.
            If chkODCylindrical.Checked = True Then
                MillSectionList.Items.Add("Rapid X Down OD Cylindrical")
                MillSectionList.Items.Add("First Rapid X Down OD Cylindrical")
                MillSectionList.Items.Add("Rapid X Up OD Cylindrical")
                MillSectionList.Items.Add("Last Rapid X Up OD Cylindrical")
                MillSectionList.Items.Add("Rapid OD Cylindrical")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z OD Cylindrical")
                    MillSectionList.Items.Add("Rapid X OD Cylindrical")
                    MillSectionList.Items.Add("Rapid C OD Cylindrical")
                    MillSectionList.Items.Add("Rapid XZ OD Cylindrical")
                    MillSectionList.Items.Add("Rapid XY OD Cylindrical")
                    MillSectionList.Items.Add("Rapid YZ OD Cylindrical")
                End If
                MillSectionList.Items.Add("Rapid From TC OD Cylindrical")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z From TC OD Cylindrical")
                    MillSectionList.Items.Add("Rapid X From TC OD Cylindrical")
                    MillSectionList.Items.Add("Rapid C From TC OD Cylindrical")
                    MillSectionList.Items.Add("Rapid XZ From TC OD Cylindrical")
                    MillSectionList.Items.Add("Rapid XY From TC OD Cylindrical")
                    MillSectionList.Items.Add("Rapid YZ From TC OD Cylindrical")
                End If
            End If
            ' The face fixed group mirrors the OD fixed group, using Z instead of X as the down
            ' and up axis. It sits behind the same chkLiveYaxis test, so one checkbox controls
            ' both fixed groups.
            If chkLiveYaxis.Checked Then
                MillSectionList.Items.Add("Rapid Z Down Face Fixed")
                MillSectionList.Items.Add("First Rapid Z Down Face Fixed")
                MillSectionList.Items.Add("Rapid Z Up Face Fixed")
                MillSectionList.Items.Add("Last Rapid Z Up Face Fixed")
                MillSectionList.Items.Add("Rapid Face Fixed")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid X Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid Y Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid XZ Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid XY Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid YZ Face Fixed Mill")
                End If
                MillSectionList.Items.Add("Rapid From TC Face Fixed")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z From TC Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid X From TC Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid Y From TC Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid XZ From TC Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid XY From TC Face Fixed Mill")
                    MillSectionList.Items.Add("Rapid YZ From TC Face Fixed Mill")
                End If
                MillSectionList.Items.Add("Rapid To TC Face Fixed")
            End If
            ' Face free entries are added unconditionally, like OD free. They come after all OD
            ' groups, so face entries always follow OD entries in this list.
            MillSectionList.Items.Add("Rapid Z Down Face Free")
            MillSectionList.Items.Add("First Rapid Z Down Face Free")
            MillSectionList.Items.Add("Rapid Z Up Face Free")
            MillSectionList.Items.Add("Last Rapid Z Up Face Free")
            MillSectionList.Items.Add("Rapid Face Free")
            If chkMillAdvancedEntryRetract.Checked Then
                MillSectionList.Items.Add("Rapid Z Face Free Mill")
                MillSectionList.Items.Add("Rapid X Face Free Mill")
                MillSectionList.Items.Add("Rapid C Face Free Mill")
                MillSectionList.Items.Add("Rapid XZ Face Free Mill")
                MillSectionList.Items.Add("Rapid XC Face Free Mill")
                MillSectionList.Items.Add("Rapid CZ Face Free Mill")
            End If
            MillSectionList.Items.Add("Rapid From TC Face Free")
            If chkMillAdvancedEntryRetract.Checked Then
                MillSectionList.Items.Add("Rapid Z From TC Face Free Mill")
                MillSectionList.Items.Add("Rapid X From TC Face Free Mill")
                MillSectionList.Items.Add("Rapid C From TC Face Free Mill")
                MillSectionList.Items.Add("Rapid XZ From TC Face Free Mill")
                MillSectionList.Items.Add("Rapid XC From TC Face Free Mill")
                MillSectionList.Items.Add("Rapid CZ From TC Face Free Mill")
            End If
            MillSectionList.Items.Add("Rapid To TC Face Free")
            ' Like the cylindrical group, the polar group ends at its From TC entry. With
            ' chkMillAdvancedEntryRetract checked it gives 5 + 6 + 1 + 6 = 18 entries, otherwise
            ' 6.
            If chkFacePolar.Checked Then
                MillSectionList.Items.Add("Rapid Z Down Face Polar")
                MillSectionList.Items.Add("First Rapid Z Down Face Polar")
                MillSectionList.Items.Add("Rapid Z Up Face Polar")
                MillSectionList.Items.Add("Last Rapid Z Up Face Polar")
                MillSectionList.Items.Add("Rapid Face Polar")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z Face Polar")
                    MillSectionList.Items.Add("Rapid X Face Polar")
                    MillSectionList.Items.Add("Rapid Y Face Polar")
                    MillSectionList.Items.Add("Rapid XZ Face Polar")
                    MillSectionList.Items.Add("Rapid XY Face Polar")
                    MillSectionList.Items.Add("Rapid YZ Face Polar")
                End If
                MillSectionList.Items.Add("Rapid From TC Face Polar")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z From TC Face Polar")
                    MillSectionList.Items.Add("Rapid X From TC Face Polar")
                    MillSectionList.Items.Add("Rapid Y From TC Face Polar")
                    MillSectionList.Items.Add("Rapid XZ From TC Face Polar")
                    MillSectionList.Items.Add("Rapid XY From TC Face Polar")
                    MillSectionList.Items.Add("Rapid YZ From TC Face Polar")
                End If
            End If
            ' chkAllowBaxisOffsetRear adds the B axis group after all face groups. It includes a
            ' To TC entry, giving 7 entries, or 19 with the advanced option.
            If chkAllowBaxisOffsetRear.Checked = True Then
                MillSectionList.Items.Add("Rapid Down Baxis")
                MillSectionList.Items.Add("First Rapid Z Down Baxis")
                MillSectionList.Items.Add("Rapid Up Baxis")
                MillSectionList.Items.Add("Last Rapid Up Baxis")
                MillSectionList.Items.Add("Rapid Face Baxis")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z Baxis Mill")
                    MillSectionList.Items.Add("Rapid X Baxis Mill")
                    MillSectionList.Items.Add("Rapid Y Baxis Mill")
                    MillSectionList.Items.Add("Rapid XZ Baxis Mill")
                    MillSectionList.Items.Add("Rapid XY Baxis Mill")
                    MillSectionList.Items.Add("Rapid YZ Baxis Mill")
                End If
                MillSectionList.Items.Add("Rapid From TC Baxis")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z From TC Baxis Mill")
                    MillSectionList.Items.Add("Rapid X From TC Baxis Mill")
                    MillSectionList.Items.Add("Rapid Y From TC Baxis Mill")
                    MillSectionList.Items.Add("Rapid XZ From TC Baxis Mill")
                    MillSectionList.Items.Add("Rapid XY From TC Baxis Mill")
                    MillSectionList.Items.Add("Rapid YZ From TC Baxis Mill")
                End If
                MillSectionList.Items.Add("Rapid To TC Baxis")
            End If
            ' The two 5axis entries depend on no checkbox and are always the last items of the
            ' rapid list.
            MillSectionList.Items.Add("5axis Rapid Down Mill")
            MillSectionList.Items.Add("First 5axis Rapid Down Mill")

        End If

    End Sub
    ''' <summary>
    ''' Fills the list with feed move entries. Unlike the rapid handler, it never reads
    ''' chkMillAdvancedEntryRetract. Every group has exactly five entries: a feed along the
    ''' surface's down axis, a line, a line lead-in, a line lead-out and an arc.
    ''' </summary>
    Private Sub optMillFeed_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMillFeed.CheckedChanged
        ' This uses the same clear-then-test pattern as the rapid handler, so unchecking this
        ' option also leaves the list empty.
        MillSectionList.Items.Clear()
        ' Groups are added in the same order as in the rapid handler: OD fixed, OD free, OD
        ' cylindrical, face fixed, face free, face polar, then B axis. No 5axis entries follow.
        If optMillFeed.Checked Then
            ' Worked count: with all checkboxes off there are 10 entries, from OD free and face
            ' free. With live Y, cylindrical, polar and B axis all checked there are six groups of
            ' five, giving 30 entries.
            If chkLiveYaxis.Checked Then
                MillSectionList.Items.Add("Feed X OD Fixed")
                MillSectionList.Items.Add("Line OD Fixed")
                MillSectionList.Items.Add("Line Leadin OD Fixed")
                MillSectionList.Items.Add("Line Leadout OD Fixed")
                MillSectionList.Items.Add("Arc OD Fixed")
            End If
            MillSectionList.Items.Add("Feed X OD Free")
            MillSectionList.Items.Add("Line OD Free")
            MillSectionList.Items.Add("Line Leadin OD Free")
            MillSectionList.Items.Add("Line Leadout OD Free")
            MillSectionList.Items.Add("Arc OD Free")
            ' Cylindrical entries sit after OD free and before any face entries, which keeps the
            ' OD groups together.
            If chkODCylindrical.Checked = True Then
                MillSectionList.Items.Add("Feed X OD Cylindrical")
                MillSectionList.Items.Add("Line OD Cylindrical")
                MillSectionList.Items.Add("Line Leadin OD Cylindrical")
                MillSectionList.Items.Add("Line Leadout OD Cylindrical")
                MillSectionList.Items.Add("Arc OD Cylindrical")
            End If
            If chkLiveYaxis.Checked Then
                MillSectionList.Items.Add("Feed Z Face Fixed")
                MillSectionList.Items.Add("Line Face Fixed")
                MillSectionList.Items.Add("Line Leadin Face Fixed")
                MillSectionList.Items.Add("Line Leadout Face Fixed")
                MillSectionList.Items.Add("Arc Face Fixed")
            End If
            MillSectionList.Items.Add("Feed Z Face Free")
            MillSectionList.Items.Add("Line Face Free")
            MillSectionList.Items.Add("Line Leadin Face Free")
            MillSectionList.Items.Add("Line Leadout Face Free")
            MillSectionList.Items.Add("Arc Face Free")
            ' Polar follows face free here too, and the B axis group, when added, is always last.
            If chkFacePolar.Checked Then
                MillSectionList.Items.Add("Feed Z Face Polar")
                MillSectionList.Items.Add("Line Face Polar")
                MillSectionList.Items.Add("Line Leadin Face Polar")
                MillSectionList.Items.Add("Line Leadout Face Polar")
                MillSectionList.Items.Add("Arc Face Polar")
            End If
            ' The B axis entries use Down and Move wording where the other groups name the X or Z
            ' axis and the surface.
            If chkAllowBaxisOffsetRear.Checked Then
                MillSectionList.Items.Add("Feed Down Baxis")
                MillSectionList.Items.Add("Line Move Baxis")
                MillSectionList.Items.Add("Line Leadin Move Baxis")
                MillSectionList.Items.Add("Line Leadout Move Baxis")
                MillSectionList.Items.Add("Arc Move Baxis")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the list with positioning rapids for drilling. Each group has two base entries, a
    ''' position and a position from TC. When chkMillAdvancedEntryRetract is checked, twelve more
    ''' follow: the six plain rapids and the six From TC rapids in one block. chkODCylindrical and
    ''' chkFacePolar are not read here.
    ''' </summary>
    Private Sub optMillDrillRapid_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMillDrillRapid.CheckedChanged
        ' Clear-then-test as in the other handlers, so the list is empty while this option is
        ' unchecked.
        MillSectionList.Items.Clear()
        If optMillDrillRapid.Checked Then
            ' Worked count: all checkboxes off yields 4 entries, the OD free and face free pairs.
            ' The advanced option alone yields 28. With live Y and B axis also checked, five
            ' groups of 14 yield 70 entries.
            If chkLiveYaxis.Checked Then
                MillSectionList.Items.Add("Drill Position OD Fixed")
                MillSectionList.Items.Add("Drill Position From TC OD Fixed")
                ' The advanced block is nested inside the live Y test, so the fixed groups'
                ' advanced entries need both checkboxes checked.
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid X OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid Y OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid XZ OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid XY OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid YZ OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid Z From TC OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid X From TC OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid Y From TC OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid XZ From TC OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid XY From TC OD Fixed Drill")
                    MillSectionList.Items.Add("Rapid YZ From TC OD Fixed Drill")
                End If
            End If
            ' The OD free and face free positions are added with no checkbox test, so at least
            ' four entries are always present.
            MillSectionList.Items.Add("Drill Position OD Free")
            MillSectionList.Items.Add("Drill Position From TC OD Free")
            ' Free groups again use C where fixed groups use Y, giving the XC and CZ pairs.
            If chkMillAdvancedEntryRetract.Checked Then
                MillSectionList.Items.Add("Rapid Z OD Free Drill")
                MillSectionList.Items.Add("Rapid X OD Free Drill")
                MillSectionList.Items.Add("Rapid C OD Free Drill")
                MillSectionList.Items.Add("Rapid XZ OD Free Drill")
                MillSectionList.Items.Add("Rapid XC OD Free Drill")
                MillSectionList.Items.Add("Rapid CZ OD Free Drill")
                MillSectionList.Items.Add("Rapid Z From TC OD Free Drill")
                MillSectionList.Items.Add("Rapid X From TC OD Free Drill")
                MillSectionList.Items.Add("Rapid C From TC OD Free Drill")
                MillSectionList.Items.Add("Rapid XZ From TC OD Free Drill")
                MillSectionList.Items.Add("Rapid XC From TC OD Free Drill")
                MillSectionList.Items.Add("Rapid CZ From TC OD Free Drill")
            End If
            ' Face fixed positions mirror the OD fixed ones and need the same chkLiveYaxis check.
            ' Both face groups follow both OD groups.
            If chkLiveYaxis.Checked Then
                MillSectionList.Items.Add("Drill Position Face Fixed")
                MillSectionList.Items.Add("Drill Position From TC Face Fixed")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid Z Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid X Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid Y Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid XZ Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid XY Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid YZ Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid Z From TC Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid X From TC Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid Y From TC Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid XZ From TC Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid XY From TC Face Fixed Drill")
                    MillSectionList.Items.Add("Rapid YZ From TC Face Fixed Drill")
                End If
            End If
            MillSectionList.Items.Add("Drill Position Face Free")
            MillSectionList.Items.Add("Drill Position From TC Face Free")
            If chkMillAdvancedEntryRetract.Checked Then
                MillSectionList.Items.Add("Rapid Z Face Free Drill")
                MillSectionList.Items.Add("Rapid X Face Free Drill")
                MillSectionList.Items.Add("Rapid C Face Free Drill")
                MillSectionList.Items.Add("Rapid XZ Face Free Drill")
                MillSectionList.Items.Add("Rapid XC Face Free Drill")
                MillSectionList.Items.Add("Rapid CZ Face Free Drill")
                MillSectionList.Items.Add("Rapid Z From TC Face Free Drill")
                MillSectionList.Items.Add("Rapid X From TC Face Free Drill")
                MillSectionList.Items.Add("Rapid C From TC Face Free Drill")
                MillSectionList.Items.Add("Rapid XZ From TC Face Free Drill")
                MillSectionList.Items.Add("Rapid XC From TC Face Free Drill")
                MillSectionList.Items.Add("Rapid CZ From TC Face Free Drill")
            End If
            ' B axis positions are the last group. Their advanced entries list X before Z, unlike
            ' the other groups in this handler, so their order in the list differs.
            If chkAllowBaxisOffsetRear.Checked Then
                MillSectionList.Items.Add("Drill Position Baxis")
                MillSectionList.Items.Add("Drill Position From TC Baxis")
                If chkMillAdvancedEntryRetract.Checked Then
                    MillSectionList.Items.Add("Rapid X Baxis Drill")
                    MillSectionList.Items.Add("Rapid Z Baxis Drill")
                    MillSectionList.Items.Add("Rapid Y Baxis Drill")
                    MillSectionList.Items.Add("Rapid XZ Baxis Drill")
                    MillSectionList.Items.Add("Rapid XY Baxis Drill")
                    MillSectionList.Items.Add("Rapid YZ Baxis Drill")
                    MillSectionList.Items.Add("Rapid X From TC Baxis Drill")
                    MillSectionList.Items.Add("Rapid Z From TC Baxis Drill")
                    MillSectionList.Items.Add("Rapid Y From TC Baxis Drill")
                    MillSectionList.Items.Add("Rapid XZ From TC Baxis Drill")
                    MillSectionList.Items.Add("Rapid XY From TC Baxis Drill")
                    MillSectionList.Items.Add("Rapid YZ From TC Baxis Drill")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the list with canned drilling cycle entries. Unlike the other handlers, each cycle's
    ''' OD entry is immediately followed by its face entry, rather than OD and face forming separate
    ''' groups. chkMillAdvancedEntryRetract, chkODCylindrical and chkFacePolar are not read.
    ''' </summary>
    Private Sub optMillCannedDrill_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMillCannedDrill.CheckedChanged
        MillSectionList.Items.Clear()
        If optMillCannedDrill.Checked Then
            ' With chkLiveYaxis checked, 28 fixed entries come first: fourteen cycles, each once
            ' for OD and once for face. Worked count: with everything off, only the 28 free
            ' entries appear. Live Y adds 28 for 56, and B axis adds 14 more.
            If chkLiveYaxis.Checked Then
                MillSectionList.Items.Add("Drilling OD Fixed")
                MillSectionList.Items.Add("Drilling Face Fixed")
                MillSectionList.Items.Add("Spot Drilling OD Fixed")
                MillSectionList.Items.Add("Spot Drilling Face Fixed")
                MillSectionList.Items.Add("Pecking OD Fixed")
                MillSectionList.Items.Add("Pecking Face Fixed")
                MillSectionList.Items.Add("High Speed Pecking OD Fixed")
                MillSectionList.Items.Add("High Speed Pecking Face Fixed")
                MillSectionList.Items.Add("Tapping OD Fixed")
                MillSectionList.Items.Add("Tapping Face Fixed")
                MillSectionList.Items.Add("Reaming OD Fixed")
                MillSectionList.Items.Add("Reaming Face Fixed")
                MillSectionList.Items.Add("Boring OD Fixed")
                MillSectionList.Items.Add("Boring Face Fixed")
                MillSectionList.Items.Add("Back Boring OD Fixed")
                MillSectionList.Items.Add("Back Boring Face Fixed")
                MillSectionList.Items.Add("Bore Dwell OD Fixed")
                MillSectionList.Items.Add("Bore Dwell Face Fixed")
                MillSectionList.Items.Add("Ream Dwell OD Fixed")
                MillSectionList.Items.Add("Ream Dwell Face Fixed")
                MillSectionList.Items.Add("Reverse Tapping OD Fixed")
                MillSectionList.Items.Add("Reverse Tapping Face Fixed")
                MillSectionList.Items.Add("Fine Boring OD Fixed")
                MillSectionList.Items.Add("Fine Boring Face Fixed")
                MillSectionList.Items.Add("Continue Drill OD Fixed")
                MillSectionList.Items.Add("Continue Drill Face Fixed")
                MillSectionList.Items.Add("End Drill OD Fixed")
                MillSectionList.Items.Add("End Drill Face Fixed")
                ' The gun drilling block is nested inside the live Y test. All seven gun entries,
                ' including the Free and B axis ones, appear only when chkLiveYaxis and
                ' chkGunCannedCycle are both checked, whatever chkAllowBaxisOffsetRear says. They
                ' land between the fixed and free cycles. With all three checked the list holds 28
                ' + 7 + 28 + 14 = 77 entries.
                If chkGunCannedCycle.Checked = True Then
                    MillSectionList.Items.Add("Gun Drilling OD Fixed")
                    MillSectionList.Items.Add("Gun Drilling OD Free")
                    MillSectionList.Items.Add("Gun Drilling Face Fixed")
                    MillSectionList.Items.Add("Gun Drilling Face Free")
                    MillSectionList.Items.Add("Gun Drilling Baxis")
                    MillSectionList.Items.Add("Continue Gun Drilling")
                    MillSectionList.Items.Add("End Gun Drilling")
                End If
            End If
            ' The 28 free cycle entries are added with no checkbox test, so the list has entries
            ' whenever this option is checked.
            MillSectionList.Items.Add("Drilling OD Free")
            MillSectionList.Items.Add("Drilling Face Free")
            MillSectionList.Items.Add("Spot Drilling OD Free")
            MillSectionList.Items.Add("Spot Drilling Face Free")
            MillSectionList.Items.Add("Pecking OD Free")
            MillSectionList.Items.Add("Pecking Face Free")
            MillSectionList.Items.Add("High Speed Pecking OD Free")
            MillSectionList.Items.Add("High Speed Pecking Face Free")
            MillSectionList.Items.Add("Tapping OD Free")
            MillSectionList.Items.Add("Tapping Face Free")
            MillSectionList.Items.Add("Reaming OD Free")
            MillSectionList.Items.Add("Reaming Face Free")
            MillSectionList.Items.Add("Boring OD Free")
            MillSectionList.Items.Add("Boring Face Free")
            MillSectionList.Items.Add("Back Boring OD Free")
            MillSectionList.Items.Add("Back Boring Face Free")
            MillSectionList.Items.Add("Bore Dwell OD Free")
            MillSectionList.Items.Add("Bore Dwell Face Free")
            MillSectionList.Items.Add("Ream Dwell OD Free")
            MillSectionList.Items.Add("Ream Dwell Face free")
            MillSectionList.Items.Add("Reverse Tapping OD Free")
            MillSectionList.Items.Add("Reverse Tapping Face Free")
            MillSectionList.Items.Add("Fine Boring OD Free")
            MillSectionList.Items.Add("Fine Boring Face Free")
            MillSectionList.Items.Add("Continue Drill OD Free")
            MillSectionList.Items.Add("Continue Drill Face Free")
            MillSectionList.Items.Add("End Drill OD Free")
            MillSectionList.Items.Add("End Drill Face Free")
            ' The B axis block has one entry per cycle, fourteen in all, with no OD or face split.
            ' It is always the last block.
            If chkAllowBaxisOffsetRear.Checked Then
                MillSectionList.Items.Add("Drill Baxis")
                MillSectionList.Items.Add("Spot Drilling Baxis")
                MillSectionList.Items.Add("Pecking Baxis")
                MillSectionList.Items.Add("High Speed Pecking Baxis")
                MillSectionList.Items.Add("Tapping Baxis")
                MillSectionList.Items.Add("Reaming Baxis")
                MillSectionList.Items.Add("Boring Baxis")
                MillSectionList.Items.Add("Back Boring Baxis")
                MillSectionList.Items.Add("Bore Dwell Baxis")
                MillSectionList.Items.Add("Ream Dwell Baxis")
                MillSectionList.Items.Add("Reverse Tapping Baxis")
                MillSectionList.Items.Add("Fine Boring Baxis")
                MillSectionList.Items.Add("Continue Drill Baxis")
                MillSectionList.Items.Add("End Drill Baxis")
            End If
        End If
    End Sub
    'Spindle Operation
    Private Sub optSpindleOp_CheckedChanged_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSpindleOp.CheckedChanged
        ' Fills the list with seventeen spindle operation entries that depend on no checkbox. The
        ' list is still cleared first, so unchecking this option leaves it empty.
        MillSectionList.Items.Clear()
        If optSpindleOp.Checked Then
            ' Transfer Start Up is added first and Transfer End last, with the fifteen output and
            ' speed entries between them.
            MillSectionList.Items.Add("Transfer Start Up")
            MillSectionList.Items.Add("Output Spindle State")
            MillSectionList.Items.Add("Output Chuck Open")
            MillSectionList.Items.Add("Output Chuck Close")
            MillSectionList.Items.Add("Output Spindle Orientation")
            MillSectionList.Items.Add("Output Spindle Comment")
            MillSectionList.Items.Add("Output Spindle Command")
            MillSectionList.Items.Add("Output Feedrate")
            MillSectionList.Items.Add("Output Speed")
            MillSectionList.Items.Add("Output Rapid Spindle To Position")
            MillSectionList.Items.Add("Output Feed Spindle To Position")
            MillSectionList.Items.Add("Output Spindle Sync")
            MillSectionList.Items.Add("Output Rapid Spindle To Home")
            MillSectionList.Items.Add("Output Feed Spindle To Home")
            MillSectionList.Items.Add("Output Coolant")
            MillSectionList.Items.Add("Change Mill Speed")
            MillSectionList.Items.Add("Transfer End")
        End If
    End Sub
End Class
