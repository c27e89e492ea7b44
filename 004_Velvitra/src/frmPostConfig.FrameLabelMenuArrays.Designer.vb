Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents chkRevTap As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkRough As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkSlice As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkSpeedPeck As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkSpotDrill As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkTap As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkTopo As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkUV As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkVarPeck As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents cmdCode As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents cmdSelect As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents cmdUnSelect As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents fra2Axis As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraArc As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraMillCurve As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraMillFree As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraMillRough As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraMillSlice As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraMillTopo As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraMillUV As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraMultiType As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraOperBackBore As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraOperBoreDwell As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraOperBoring As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraOperFineBore As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraOperReam As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraOperReamDwell As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraOperRevTap As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents fraSetup As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents lblArcRound As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblMachineCode As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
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
#End Region 
End Class
