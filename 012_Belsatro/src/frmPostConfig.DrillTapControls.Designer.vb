Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows建立表單設計工具的元件"
	Friend WithEvents chkGunLongCode As System.Windows.Forms.CheckBox
	Friend WithEvents chkGunCannedCycle As System.Windows.Forms.CheckBox
	Friend WithEvents chkGunSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkGunYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkGunXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkGunAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkGunWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkGunCoolant As System.Windows.Forms.CheckBox
	Public WithEvents lblDrillCode As System.Windows.Forms.Label
	Public WithEvents fraTapping As System.Windows.Forms.GroupBox
	Public WithEvents _fraOperRevTap_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkRevTapSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkRevTapRigid As System.Windows.Forms.CheckBox
	Public WithEvents chkRevTapYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkRevTapXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkRevTapCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkRevTapWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkRevTapAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents fraOperTap As System.Windows.Forms.GroupBox
	Friend WithEvents chkTapSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkTapRigid As System.Windows.Forms.CheckBox
	Public WithEvents chkTapYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkTapXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkTapAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkTapWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkTapCoolant As System.Windows.Forms.CheckBox
	Public WithEvents fradrilling As System.Windows.Forms.GroupBox
	Public WithEvents fraOperDrill As System.Windows.Forms.GroupBox
	Friend WithEvents chkDrillingSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkDrillingYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkDrillingXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkDrillingCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkDrillingWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkDrillingAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents fraOperSpotDrill As System.Windows.Forms.GroupBox
	Friend WithEvents chkSpotDrillSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkSpotDrillYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkSpotDrillXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkSpotDrillDwell As System.Windows.Forms.CheckBox
	Public WithEvents chkSpotDrillCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkSpotDrillWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkSpotDrillAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents txtDrillCode As System.Windows.Forms.TextBox
	Public WithEvents fraPecking As System.Windows.Forms.GroupBox
#End Region 
End Class
