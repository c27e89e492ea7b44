' Fills the shared section list with the names of turning post sections for whichever group option
' is chosen: rapid moves, turning moves, system cycles or canned cycles. Each of the four
' CheckedChanged handlers first clears the list and then adds its fixed names only while its own
' option is checked, so one call never leaves entries from two groups. The names are added in a
' fixed order, so the list shows them in that order.
Option Strict Off
Option Explicit On

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Macro Manipulation"

    Private Sub optTurnRapidMoves_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTurnRapidMoves.CheckedChanged
        ' Clearing happens whether the option was checked or unchecked, so a handler running on
        ' loss of its check empties the list.
        lstSectionList.Items.Clear()
        ' This event is raised both when the option gains its check and when it loses it, so this
        ' test keeps an unchecked option from refilling the list.
        If optTurnRapidMoves.Checked Then
            lstSectionList.Items.Add("Rapid From Tool Change")
            lstSectionList.Items.Add("Rapid From Tool Change X")
            lstSectionList.Items.Add("Rapid From Tool Change Z")
            lstSectionList.Items.Add("Rapid To Tool Change")
            lstSectionList.Items.Add("Rapid To Tool Change X")
            lstSectionList.Items.Add("Rapid To Tool Change Z")
            lstSectionList.Items.Add("Rapid Pullout X")
            lstSectionList.Items.Add("Rapid Pullout Z")
            lstSectionList.Items.Add("Rapid Move")
            lstSectionList.Items.Add("Rapid Move X")
            lstSectionList.Items.Add("Rapid Move Z")
        End If
    End Sub

    Private Sub optTurnTurningMoves_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTurnTurningMoves.CheckedChanged
        lstSectionList.Items.Clear()
        If optTurnTurningMoves.Checked Then
            lstSectionList.Items.Add("Line Leadin Move")
            lstSectionList.Items.Add("Line Move")
            lstSectionList.Items.Add("Line Leadout Move")
            lstSectionList.Items.Add("Arc Move")
            lstSectionList.Items.Add("Radius Move")
            ' The five B-axis entries are appended only if the simultaneous B-axis box is checked
            ' at the moment this handler runs. With it checked the list holds ten names; otherwise
            ' it holds five.
            If chkTurnBaxisSimultaneus.Checked Then
                lstSectionList.Items.Add("Line Leadin Move Baxis")
                lstSectionList.Items.Add("Line Move Baxis")
                lstSectionList.Items.Add("Line Leadout Move Baxis")
                lstSectionList.Items.Add("Arc Move Baxis")
                lstSectionList.Items.Add("Radius Move Baxis")
            End If
        End If
    End Sub

    Private Sub optTurnSystemCycles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTurnSystemCycles.CheckedChanged
        lstSectionList.Items.Clear()
        If optTurnSystemCycles.Checked Then
            ' A checked system cycles option gives six entries, covering threading, drilling and
            ' tapping.
            lstSectionList.Items.Add("System Threading cycle")
            lstSectionList.Items.Add("First Multiple Thread")
            lstSectionList.Items.Add("Multiple Thread")
            lstSectionList.Items.Add("First System Drilling cycle")
            lstSectionList.Items.Add("System Drilling cycle")
            lstSectionList.Items.Add("System Tapping cycle")
        End If
    End Sub

    Private Sub optTurnCannedCycles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTurnCannedCycles.CheckedChanged
        lstSectionList.Items.Clear()
        If optTurnCannedCycles.Checked Then
            ' A checked canned cycles option gives eleven entries, from roughing and positioning
            ' through drilling and tapping.
            lstSectionList.Items.Add("Canned Rough ID OD")
            lstSectionList.Items.Add("Canned Rough Face")
            lstSectionList.Items.Add("End Boundary")
            lstSectionList.Items.Add("Canned X Position")
            lstSectionList.Items.Add("Canned Z Position")
            lstSectionList.Items.Add("Canned Threading")
            lstSectionList.Items.Add("Canned Drill Single")
            lstSectionList.Items.Add("Canned Drill Multiple")
            lstSectionList.Items.Add("Canned Pecking Multiple Pullout")
            lstSectionList.Items.Add("Canned Drill Cycle")
            lstSectionList.Items.Add("Canned Tapping")
        End If
    End Sub

#End Region
End Class
