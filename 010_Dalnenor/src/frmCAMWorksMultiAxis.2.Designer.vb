Partial Class frmCAMWorksMultiAxis
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents txtXSpindleDirection As System.Windows.Forms.TextBox
	Public WithEvents lblZSpindleDirection As System.Windows.Forms.Label
	Public WithEvents lblYSpindleDirection As System.Windows.Forms.Label
	Public WithEvents lblXSpindleDirection As System.Windows.Forms.Label
	Public WithEvents fraSpindleDirection As System.Windows.Forms.GroupBox
	Public WithEvents fraRotaryAxisDirection As System.Windows.Forms.GroupBox
	Public WithEvents txtSecondMax As System.Windows.Forms.TextBox
	Public WithEvents txtSecondMin As System.Windows.Forms.TextBox
	Public WithEvents lblSecondMax As System.Windows.Forms.Label
	Public WithEvents lblSecondMin As System.Windows.Forms.Label
	Public WithEvents fraSecondRotaryLimits As System.Windows.Forms.GroupBox
	Public WithEvents txtFirstMax As System.Windows.Forms.TextBox
	Public WithEvents txtFirstMin As System.Windows.Forms.TextBox
	Public WithEvents lblFirstMax As System.Windows.Forms.Label
	Public WithEvents lblFirstMin As System.Windows.Forms.Label
	Public WithEvents fraFirstRotaryLimits As System.Windows.Forms.GroupBox
	Public WithEvents fraMachineLimits As System.Windows.Forms.GroupBox
	Public WithEvents txtBasePointZ As System.Windows.Forms.TextBox
	Public WithEvents txtBasePointY As System.Windows.Forms.TextBox
	Public WithEvents txtBasePointX As System.Windows.Forms.TextBox
	Public WithEvents lblBasePointZ As System.Windows.Forms.Label
	Public WithEvents lblBasePointY As System.Windows.Forms.Label
	Public WithEvents lblBasePointX As System.Windows.Forms.Label
	Public WithEvents fraBasePoints As System.Windows.Forms.GroupBox
	Public WithEvents cboMachSim As System.Windows.Forms.ComboBox
	Public WithEvents _optCoord_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optCoord_1 As System.Windows.Forms.RadioButton
	Public WithEvents fraCoord As System.Windows.Forms.GroupBox
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents _optFiveAxisType_4 As System.Windows.Forms.RadioButton
	Public WithEvents _optFiveAxisType_3 As System.Windows.Forms.RadioButton
	Public WithEvents _optFiveAxisType_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optFiveAxisType_1 As System.Windows.Forms.RadioButton
	Public WithEvents frm5AxisType As System.Windows.Forms.GroupBox
	Public WithEvents lblMachSim As System.Windows.Forms.Label
	Public WithEvents optCoord As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optFiveAxisType As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
#End Region
End Class
