' Rebuilds the txtOptionalCode text box whenever the bar puller or tailstock frame is clicked.
' Each handler writes a dashed separator, an :OPERID line naming the operation, one :OPERLIST line
' per ticked checkbox in index order, and a closing :OPEREND. Both handlers overwrite the same
' text box, so only the last-clicked frame's block remains.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Private Sub fraBarPuller_MouseClick(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraBarPuller.MouseClick
        ' Plain assignment, not appending, wipes any block from an earlier click.
        txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Bar Puller" & vbCrLf
        ' With Option Strict Off, CheckState converts to Boolean: Unchecked (0) is false, while
        ' both Checked and Indeterminate are true, so greyed boxes also emit lines. With only
        ' chkBar(2) and chkBar(5) ticked, the block is separator, OPERID, "bar x depth", "bar z
        ' pullout", OPEREND.
        If chkBar(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x rapid" & vbCrLf
        If chkBar(2).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x depth" & vbCrLf
        If chkBar(3).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z rapid" & vbCrLf
        If chkBar(4).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z depth" & vbCrLf
        If chkBar(5).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z pullout" & vbCrLf
        If chkBar(6).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar feed" & vbCrLf
        If chkBar(7).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar tool" & vbCrLf
        If chkBar(8).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar dwell" & vbCrLf
        If chkBar(9).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar type" & vbCrLf
        If chkBar(10).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If chkBar(11).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If chkBar(12).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If chkBar(13).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkBar(14).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If chkBar(15).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x guage length" & vbCrLf
        ' Appended even when no box is ticked, leaving a three-line block.
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf

	End Sub
	
	
	''' <summary>
	''' Uses the same block format as the bar puller handler, with a single checkbox.
	''' </summary>
	Private Sub fraTailstock_MouseClick(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraTailstock.MouseClick
        txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Tailstock" & vbCrLf
        If chkTail(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & vbCrLf
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf

	End Sub
	
End Class
