Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents FraOperVarPeck As System.Windows.Forms.GroupBox
	Friend WithEvents chkVarPeckSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkVarPeckYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkVarPeckXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkVarPeckAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkVarPeckWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkVarPeckCoolant As System.Windows.Forms.CheckBox
	Public WithEvents fraOperPeckDrill As System.Windows.Forms.GroupBox
	Friend WithEvents chkPeckDrillSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkPeckDrillYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkPeckDrillXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkPeckDrillAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkPeckDrillWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkPeckDrillCoolant As System.Windows.Forms.CheckBox
	Public WithEvents fraOperSpeedPeck As System.Windows.Forms.GroupBox
	Friend WithEvents chkSpeedPeckSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkSpeedPeckAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkSpeedPeckWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkSpeedPeckCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkSpeedPeckXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkSpeedPeckYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents cmdMillDrillTapSelect As System.Windows.Forms.Button
	Public WithEvents cmdMillDrillTapUnSelect As System.Windows.Forms.Button
	Public WithEvents lblBoreCode As System.Windows.Forms.Label
	Public WithEvents fraboring As System.Windows.Forms.GroupBox
	Public WithEvents _fraOperBackBore_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkBackBoreSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkBackBoreYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkBackBoreXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkBackBoreShift As System.Windows.Forms.CheckBox
	Public WithEvents chkBackBoreCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkBackBoreWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkBackBoreAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents _fraOperBoreDwell_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkBoreDwellSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkBoreDwellYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkBoreDwellXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkBoreDwellDwell As System.Windows.Forms.CheckBox
	Public WithEvents chkBoreDwellCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkBoreDwellWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkBoreDwellAbsInc As System.Windows.Forms.CheckBox
#End Region 
End Class
