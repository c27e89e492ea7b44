Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents chkRough As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkTail As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkThread As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents cmdCode As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents cmdSelect As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents cmdUnSelect As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents fraArc As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents fraMisc As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents fraSetup As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents lblArcRound As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblSetup As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblStartSeq As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mnuFileArray As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
	Public WithEvents optArc As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optArcCenter As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optMacroCall As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optModal As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optQuad As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optSection As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optSeq As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optXGauge As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optZGauge As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents txtSeq As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
