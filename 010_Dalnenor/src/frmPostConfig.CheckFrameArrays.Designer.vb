Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents chkMacro As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkMacroRotate As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkMisc As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkNumFormat As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkOperCW As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkPeckDrill As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkPencil As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkPocket As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkProfile As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkReam As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkReamDwell As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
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
#End Region
End Class
