Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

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
   Public WithEvents txtProName As System.Windows.Forms.TextBox
	Public WithEvents chkProName As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_2 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_2 As System.Windows.Forms.GroupBox
   Public WithEvents txtCoord As System.Windows.Forms.TextBox
	Public WithEvents chkCoord As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_5 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_5 As System.Windows.Forms.GroupBox
   Public WithEvents txtSetupCode As System.Windows.Forms.TextBox
   Public WithEvents txtSetupProDefault As System.Windows.Forms.TextBox
	Public WithEvents chkSetupProNum As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_1 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_1 As System.Windows.Forms.GroupBox
   Public WithEvents txtSetupMatDefault As System.Windows.Forms.TextBox
	Public WithEvents chkSetupMat As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_3 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_3 As System.Windows.Forms.GroupBox
   Public WithEvents txtSetupThickDefault As System.Windows.Forms.TextBox
	Public WithEvents chkSetupThick As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_4 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_4 As System.Windows.Forms.GroupBox
   Public WithEvents _lblMachineCode_8 As System.Windows.Forms.Label
   Public WithEvents _SSTab1_TabPage7 As System.Windows.Forms.TabPage
   Public WithEvents _lblMachineCode_9 As System.Windows.Forms.Label
#End Region 
End Class
