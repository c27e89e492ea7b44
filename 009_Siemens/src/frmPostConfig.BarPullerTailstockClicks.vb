Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Rebuilds the Bar Puller block. Option lines appear in index order 1 to 15, each ending in CR
	''' LF, and chkBar(0) is never read.
	''' </summary>
	Private Sub fraBarPuller_MouseClick(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraBarPuller.MouseClick
        ' Assigning rather than appending throws away whatever the box held, so each click
        ' replaces the previous block, including one written by the tailstock frame.
        txtOptionalCode.Text = "*-----------------------------------" & VB.Chr(13) & VB.Chr(10)
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Bar Puller" & VB.Chr(13) & VB.Chr(10)
        ' CheckState converts to Boolean here, so an Indeterminate box (value 2) adds its line
        ' just as a Checked one does, and only Unchecked (0) is skipped.
        If chkBar(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x rapid" & VB.Chr(13) & VB.Chr(10)
        If chkBar(2).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x depth" & VB.Chr(13) & VB.Chr(10)
        If chkBar(3).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z rapid" & VB.Chr(13) & VB.Chr(10)
        If chkBar(4).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z depth" & VB.Chr(13) & VB.Chr(10)
        If chkBar(5).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z pullout" & VB.Chr(13) & VB.Chr(10)
        If chkBar(6).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar feed" & VB.Chr(13) & VB.Chr(10)
        If chkBar(7).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar tool" & VB.Chr(13) & VB.Chr(10)
        If chkBar(8).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar dwell" & VB.Chr(13) & VB.Chr(10)
        If chkBar(9).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar type" & VB.Chr(13) & VB.Chr(10)
        If chkBar(10).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=turret rotation" & VB.Chr(13) & VB.Chr(10)
        If chkBar(11).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=chuck pressure" & VB.Chr(13) & VB.Chr(10)
        If chkBar(12).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z tool change" & VB.Chr(13) & VB.Chr(10)
        If chkBar(13).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x tool change" & VB.Chr(13) & VB.Chr(10)
        If chkBar(14).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z guage length" & VB.Chr(13) & VB.Chr(10)
        If chkBar(15).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x guage length" & VB.Chr(13) & VB.Chr(10)
        ' Always written, so with nothing ticked the block is still three lines: dashes, OPERID
        ' and OPEREND.
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & VB.Chr(13) & VB.Chr(10)

	End Sub
	
	
	''' <summary>
	''' Same layout as the bar puller block, with a single option taken from chkTail(1).
	''' </summary>
	Private Sub fraTailstock_MouseClick(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles fraTailstock.MouseClick
        txtOptionalCode.Text = "*-----------------------------------" & VB.Chr(13) & VB.Chr(10)
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Tailstock" & VB.Chr(13) & VB.Chr(10)
        If chkTail(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & VB.Chr(13) & VB.Chr(10)
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & VB.Chr(13) & VB.Chr(10)

	End Sub
	
End Class
