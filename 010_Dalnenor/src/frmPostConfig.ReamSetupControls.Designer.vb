Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _chkBore_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkBore_1 As System.Windows.Forms.CheckBox
	Public WithEvents _fraOperBoring_1 As System.Windows.Forms.GroupBox
	Public WithEvents fraboring As System.Windows.Forms.GroupBox
	Public WithEvents _chkReam_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReam_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReam_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReam_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReam_1 As System.Windows.Forms.CheckBox
	Public WithEvents _fraOperReam_1 As System.Windows.Forms.GroupBox
	Public WithEvents _chkReamDwell_6 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReamDwell_5 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReamDwell_4 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReamDwell_3 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReamDwell_2 As System.Windows.Forms.CheckBox
	Public WithEvents _chkReamDwell_1 As System.Windows.Forms.CheckBox
	Public WithEvents _fraOperReamDwell_1 As System.Windows.Forms.GroupBox
	Public WithEvents fraReaming As System.Windows.Forms.GroupBox
	Public WithEvents txtBoreCode As System.Windows.Forms.TextBox
	Public WithEvents _cmdSelect_4 As System.Windows.Forms.Button
	Public WithEvents _cmdUnSelect_4 As System.Windows.Forms.Button
	Public WithEvents _SSTab1_TabPage6 As System.Windows.Forms.TabPage
	Public WithEvents chkRevision As System.Windows.Forms.CheckBox
	Public WithEvents txtRevision As System.Windows.Forms.TextBox
	Public WithEvents _lblSetup_12 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_12 As System.Windows.Forms.GroupBox
	Public WithEvents chkDate As System.Windows.Forms.CheckBox
	Public WithEvents txtDate As System.Windows.Forms.TextBox
	Public WithEvents _lblSetup_11 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_11 As System.Windows.Forms.GroupBox
	Public WithEvents chkOperationNumber As System.Windows.Forms.CheckBox
	Public WithEvents txtOperationNumber As System.Windows.Forms.TextBox
	Public WithEvents _lblSetup_10 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_10 As System.Windows.Forms.GroupBox
	Public WithEvents chkProgrammer As System.Windows.Forms.CheckBox
	Public WithEvents txtProgrammer As System.Windows.Forms.TextBox
	Public WithEvents _lblSetup_9 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_9 As System.Windows.Forms.GroupBox
	Public WithEvents chkCustomerName As System.Windows.Forms.CheckBox
	Public WithEvents txtCustomerName As System.Windows.Forms.TextBox
	Public WithEvents _lblSetup_8 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_8 As System.Windows.Forms.GroupBox
	Public WithEvents txtPartName As System.Windows.Forms.TextBox
	Public WithEvents chkPartName As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_7 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_7 As System.Windows.Forms.GroupBox
	Public WithEvents txtPartNumber As System.Windows.Forms.TextBox
	Public WithEvents chkPartNumber As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_6 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_6 As System.Windows.Forms.GroupBox
#End Region 
End Class
