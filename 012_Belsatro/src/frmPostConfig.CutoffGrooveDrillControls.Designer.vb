Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Public WithEvents chkCutoffToolOffset As System.Windows.Forms.CheckBox
    Public WithEvents chkCutoffDirectRPM As System.Windows.Forms.CheckBox
    Public WithEvents chkCutoffSpindleRange As System.Windows.Forms.CheckBox
    Public WithEvents chkCutoffCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkCutoffToolTipCenter As System.Windows.Forms.CheckBox
    Public WithEvents chkCutoffAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents chkCutoffXToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents chkCutoffZToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents fraGroove As System.Windows.Forms.GroupBox
    Public WithEvents chkGrooveChuckPressure As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveTurretRotation As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveXGuageLength As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveZGuageLength As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveWorkSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkGroovePartsCatcher As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveToolOffset As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveDirectRPM As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveToolTipCenter As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveSpindleRange As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveXToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents chkGrooveZToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents fraDrill As System.Windows.Forms.GroupBox
    Public WithEvents chkDrillTappingCycle As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillChuckPressure As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillTurretRotation As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillXGuageLength As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillZGuageLength As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillSpindleRange As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillXToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillZToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillDirectRPM As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillToolOffset As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillToolTipCenter As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillPartsCatcher As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkDrillWorkSubCoord As System.Windows.Forms.CheckBox
End Class
