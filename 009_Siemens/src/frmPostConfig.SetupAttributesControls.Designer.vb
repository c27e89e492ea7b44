Friend Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents chkPartName As System.Windows.Forms.CheckBox
	Public WithEvents _lblSetup_11 As System.Windows.Forms.Label
	Public WithEvents _fraSetup_11 As System.Windows.Forms.GroupBox
	Public WithEvents chkCustomerName As System.Windows.Forms.CheckBox
    Public WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Public WithEvents _lblSetup_12 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_12 As System.Windows.Forms.GroupBox
    Public WithEvents chkProgrammer As System.Windows.Forms.CheckBox
    Public WithEvents txtProgrammer As System.Windows.Forms.TextBox
    Public WithEvents _lblSetup_13 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_13 As System.Windows.Forms.GroupBox
    Public WithEvents chkOperationNumber As System.Windows.Forms.CheckBox
    Public WithEvents txtOperationNumber As System.Windows.Forms.TextBox
    Public WithEvents _lblSetup_14 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_14 As System.Windows.Forms.GroupBox
    Public WithEvents chkDate As System.Windows.Forms.CheckBox
    Public WithEvents txtDate As System.Windows.Forms.TextBox
    Public WithEvents _lblSetup_15 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_15 As System.Windows.Forms.GroupBox
    Public WithEvents txtWPreset As System.Windows.Forms.TextBox
    Public WithEvents chkWPreset As System.Windows.Forms.CheckBox
    Public WithEvents _lblSetup_7 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_7 As System.Windows.Forms.GroupBox
    Public WithEvents txtUPreset As System.Windows.Forms.TextBox
    Public WithEvents chkUPreset As System.Windows.Forms.CheckBox
    Public WithEvents _lblSetup_8 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_8 As System.Windows.Forms.GroupBox
    Public WithEvents txtMaxrpm As System.Windows.Forms.TextBox
    Public WithEvents chkMaxrpm As System.Windows.Forms.CheckBox
    Public WithEvents _lblSetup_9 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_9 As System.Windows.Forms.GroupBox
    Public WithEvents txtCoord As System.Windows.Forms.TextBox
    Public WithEvents chkCoord As System.Windows.Forms.CheckBox
    Public WithEvents _lblSetup_4 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_4 As System.Windows.Forms.GroupBox
    Public WithEvents txtStartSync As System.Windows.Forms.TextBox
    Public WithEvents chkStartSync As System.Windows.Forms.CheckBox
    Public WithEvents _lblSetup_16 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_16 As System.Windows.Forms.GroupBox
    Public WithEvents chkRevision As System.Windows.Forms.CheckBox
    Public WithEvents txtRevision As System.Windows.Forms.TextBox
    Public WithEvents _lblSetup_17 As System.Windows.Forms.Label
    Public WithEvents _fraSetup_17 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTab1_TabPage7 As System.Windows.Forms.TabPage
    Public WithEvents _chkOperCW_2 As System.Windows.Forms.CheckBox
    Public WithEvents txtMachineCode As System.Windows.Forms.TextBox
    Public WithEvents cmdMachineCancel As System.Windows.Forms.Button
    Public WithEvents chkOptStop As System.Windows.Forms.CheckBox
    Public WithEvents lblOptionalStop As System.Windows.Forms.Label
    Public WithEvents lblOptStop As System.Windows.Forms.Label
    Public WithEvents fraOptStop As System.Windows.Forms.GroupBox
#End Region
End Class
