' Fills the mill section list with probing-specific section names whenever the probing option is
' toggled. The handler always empties the list first, then repopulates it only when the option has
' become checked. The list contents depend only on the option's current state, so repeated
' toggling never accumulates duplicates.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires on both transitions, checked and unchecked, so this runs whenever the
    ''' probing option is selected or deselected.
    ''' </summary>
    Private Sub optProbing_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optProbing.CheckedChanged
        ' Clearing unconditionally means an uncheck leaves the list empty, and a recheck rebuilds
        ' it from nothing rather than appending a second copy.
        MillSectionList.Items.Clear()

        ' The list is filled only in the checked state; on uncheck the method ends after the clear
        ' above.
        If optProbing.Checked = True Then
            ' Items receive indices in call order, from 0 at this line to 68 at "Probe Error", 69
            ' entries in all. Inserting or removing a name shifts every later index. The first 45
            ' entries form nine groups of five, each in the order Baxis, OD Fixed, OD Free, Face
            ' Fixed, Face Free. For example, this tool-change group covers indices 0 to 4.
            MillSectionList.Items.Add("Rapid From TC Baxis Probe")
            MillSectionList.Items.Add("Rapid From TC OD Fixed Probe")
            MillSectionList.Items.Add("Rapid From TC OD Free Probe")
            MillSectionList.Items.Add("Rapid From TC Face Fixed Probe")
            MillSectionList.Items.Add("Rapid From TC Face Free Probe")
            MillSectionList.Items.Add("Rapid Move Baxis Probe")
            MillSectionList.Items.Add("Rapid OD Fixed Probe")
            MillSectionList.Items.Add("Rapid OD Free Probe")
            MillSectionList.Items.Add("Rapid Face Fixed Probe")
            MillSectionList.Items.Add("Rapid Face Free Probe")
            MillSectionList.Items.Add("Rapid Up Baxis Probe")
            MillSectionList.Items.Add("Rapid X Up OD Fixed Probe")
            MillSectionList.Items.Add("Rapid X Up OD Free Probe")
            MillSectionList.Items.Add("Rapid Z Up Face Fixed Probe")
            MillSectionList.Items.Add("Rapid Z Up Face Free Probe")
            ' The "Last Rapid Up" group takes indices 15 to 19 and keeps the same five-variant
            ' order as the groups around it.
            MillSectionList.Items.Add("Last Rapid Up Baxis Probe")
            MillSectionList.Items.Add("Last Rapid X Up OD Fixed Probe")
            MillSectionList.Items.Add("Last Rapid X Up OD Free Probe")
            MillSectionList.Items.Add("Last Rapid Z Up Face Fixed Probe")
            MillSectionList.Items.Add("Last Rapid Z Up Face Free Probe")
            MillSectionList.Items.Add("First Rapid Down Baxis Probe")
            MillSectionList.Items.Add("First Rapid X Down OD Fixed Probe")
            MillSectionList.Items.Add("First Rapid X Down OD Free Probe")
            MillSectionList.Items.Add("First Rapid Z Down Face Fixed Probe")
            MillSectionList.Items.Add("First Rapid Z Down Face Free Probe")
            MillSectionList.Items.Add("Rapid Down Baxis Probe")
            MillSectionList.Items.Add("Rapid X Down OD Fixed Probe")
            MillSectionList.Items.Add("Rapid X Down OD Free Probe")
            MillSectionList.Items.Add("Rapid Z Down Face Fixed Probe")
            MillSectionList.Items.Add("Rapid Z Down Face Free Probe")
            MillSectionList.Items.Add("Feed Down Baxis Probe")
            MillSectionList.Items.Add("Feed X OD Fixed Probe")
            MillSectionList.Items.Add("Feed X OD Free Probe")
            MillSectionList.Items.Add("Feed Z Face Fixed Probe")
            MillSectionList.Items.Add("Feed Z Face Free Probe")
            ' In this feed-up group, the Baxis entry is worded "Feed Z Probe Up Baxis", unlike its
            ' siblings. Its position is still index 35, first in the group.
            MillSectionList.Items.Add("Feed Z Probe Up Baxis")
            MillSectionList.Items.Add("Feed X Up OD Fixed Probe")
            MillSectionList.Items.Add("Feed X Up OD Free Probe")
            MillSectionList.Items.Add("Feed Z Up Face Fixed Probe")
            MillSectionList.Items.Add("Feed Z Up Face Free Probe")
            ' The "Line" group ends the five-variant pattern at indices 40 to 44.
            MillSectionList.Items.Add("Line Move Probe Mill Baxis")
            MillSectionList.Items.Add("Line OD Fixed Probe")
            MillSectionList.Items.Add("Line OD Free Probe")
            MillSectionList.Items.Add("Line Face Fixed Probe")
            MillSectionList.Items.Add("Line Face Free Probe")
            ' The toolpath entries that follow don't use the five-variant pattern; they run from
            ' index 45 to 67.
            MillSectionList.Items.Add("Probe Surface X Toolpath")
            MillSectionList.Items.Add("Probe Surface Y Toolpath")
            MillSectionList.Items.Add("Probe Surface Z Toolpath")
            MillSectionList.Items.Add("Probe Web X Toolpath")
            MillSectionList.Items.Add("Probe Web Y Toolpath")
            MillSectionList.Items.Add("Probe Pocket X Toolpath")
            MillSectionList.Items.Add("Probe Pocket Y Toolpath")
            MillSectionList.Items.Add("Probe Island Pocket X Toolpath")
            MillSectionList.Items.Add("Probe Island Pocket Y Toolpath")
            MillSectionList.Items.Add("Probe Boss Toolpath")
            MillSectionList.Items.Add("Probe Bore Toolpath")
            MillSectionList.Items.Add("Probe Island Bore Toolpath")
            MillSectionList.Items.Add("Probe 3Point Boss Toolpath")
            MillSectionList.Items.Add("Probe 3Point Bore Toolpath")
            MillSectionList.Items.Add("Probe 3Point Island Bore Toolpath")
            MillSectionList.Items.Add("Probe Angle Single Face Toolpath")
            MillSectionList.Items.Add("Probe Angle X Axis Toolpath")
            MillSectionList.Items.Add("Probe Angle Y Axis Toolpath")
            MillSectionList.Items.Add("Probe Angle 4th X Axis Toolpath")
            MillSectionList.Items.Add("Probe Angle 4th Y Axis Toolpath")
            MillSectionList.Items.Add("Probe Angle 4th X Axis Z Toolpath")
            MillSectionList.Items.Add("Probe Angle 4th Y Axis Z Toolpath")
            MillSectionList.Items.Add("Probe Three Point Plane Toolpath")
            ' "Probe Error" is added last, at index 68.
            MillSectionList.Items.Add("Probe Error")


        End If
    End Sub
End Class
