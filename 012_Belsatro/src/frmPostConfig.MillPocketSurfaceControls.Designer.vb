Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Public WithEvents chkMillMiscXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkMillMiscYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents _fra2Axis_1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPocketSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkPocketYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkPocketXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkPocketAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents chkPocketWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkPocketCoolant As System.Windows.Forms.CheckBox
    Public WithEvents _fra2Axis_3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkLaceSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkLaceYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkLaceXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkLaceAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents chkLaceWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkLaceCoolant As System.Windows.Forms.CheckBox
    Public WithEvents _fra2Axis_2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkMillProfileSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkMillProfileYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkMillProfileXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkMillProfileMachineComp As System.Windows.Forms.CheckBox
    Public WithEvents chkMillProfileToolDisplay As System.Windows.Forms.CheckBox
    Public WithEvents chkMillProfileAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents chkMillProfileWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkMillProfileCoolant As System.Windows.Forms.CheckBox
    Public WithEvents txtMillCode As System.Windows.Forms.TextBox
    Public WithEvents cmdMill2AxisSelect As System.Windows.Forms.Button
    Public WithEvents cmdMill2AxisUInSelect As System.Windows.Forms.Button
    Public WithEvents cmdMill3AxisUnSelect As System.Windows.Forms.Button
    Public WithEvents cmdMill3AxisSelect As System.Windows.Forms.Button
    Public WithEvents txtMill3DCode As System.Windows.Forms.TextBox
    Public WithEvents fraSurface As System.Windows.Forms.GroupBox
    Public WithEvents fraPencilCut As System.Windows.Forms.GroupBox
    Friend WithEvents chkPencilSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkPencilYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkPencilXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkPencilCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkPencilWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkPencilAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents _fraMillFree_1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkFreeSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkFreeYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkFreeXToolPos As System.Windows.Forms.CheckBox
End Class
