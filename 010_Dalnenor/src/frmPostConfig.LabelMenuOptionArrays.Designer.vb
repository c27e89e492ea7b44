Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents fraSetup As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents lblArcRound As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblSetup As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblStartSeq As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuEDMEditor As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
	Public WithEvents mnuFileArray As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
	Public WithEvents mnuMPSEditor As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
	Public WithEvents opt5Axis As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optArc As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optArcCenter As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optMacroCall As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optModal As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optMulti As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optQuad As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optSection As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optSeq As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optXAxis As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optYAxis As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents txtMMisc As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtSeq As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
