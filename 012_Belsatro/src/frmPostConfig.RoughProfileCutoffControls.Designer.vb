Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents chkRoughChuckPressure As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughTurretRotation As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughXGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughZGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughWorkSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughPartsCatcher As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughToolTipCenter As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughToolOffset As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughDirectRPM As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughSpindleRange As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughPathType As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughZToolChangePos As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughXToolChangePos As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughMachineComp As System.Windows.Forms.CheckBox
	Public WithEvents chkRoughCoolant As System.Windows.Forms.CheckBox
	Public WithEvents fraProfile As System.Windows.Forms.GroupBox
	Public WithEvents chkProfileChuckPressure As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileTurretRotation As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileXGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileZGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileWorkSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkProfilePartsCatcher As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileToolTipCenter As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileToolOffset As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileDirectRPM As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileZToolChangePos As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileXToolChangePos As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileMachineComp As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkProfileSpindleRange As System.Windows.Forms.CheckBox
	Public WithEvents txtTurningCode As System.Windows.Forms.TextBox
	Public WithEvents cmdTurningSelect As System.Windows.Forms.Button
	Public WithEvents cmdTurningUnselect As System.Windows.Forms.Button
	Public WithEvents lblSpecial As System.Windows.Forms.Label
	Public WithEvents txtSpecialCode As System.Windows.Forms.TextBox
	Public WithEvents cmdTurnSpecialSelect As System.Windows.Forms.Button
	Public WithEvents cmdTurnSpecialUnselect As System.Windows.Forms.Button
	Public WithEvents fraSpecial As System.Windows.Forms.GroupBox
	Public WithEvents fraCutoff As System.Windows.Forms.GroupBox
	Public WithEvents chkCutoffChuckPressure As System.Windows.Forms.CheckBox
	Public WithEvents chkCutoffTurretRotation As System.Windows.Forms.CheckBox
	Public WithEvents chkCutoffXGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkCutoffZGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkCutoffWorkSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkCutoffWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkCutoffPartsCatcher As System.Windows.Forms.CheckBox
#End Region 
End Class
