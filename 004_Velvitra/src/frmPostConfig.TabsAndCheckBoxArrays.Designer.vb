Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _cmdCode_120 As System.Windows.Forms.Button
	Public WithEvents _cmdCode_121 As System.Windows.Forms.Button
	Public WithEvents _cmdCode_100 As System.Windows.Forms.Button
	Public WithEvents _cmdCode_122 As System.Windows.Forms.Button
	Public WithEvents _cmdCode_123 As System.Windows.Forms.Button
	Public WithEvents _cmdCode_124 As System.Windows.Forms.Button
	Public WithEvents _cmdCode_125 As System.Windows.Forms.Button
	Public WithEvents _SSTab1_TabPage9 As System.Windows.Forms.TabPage
	Public WithEvents SSTab1 As System.Windows.Forms.TabControl
	Public WithEvents cboGlobal As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents cboMetric As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents chkBackBore As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkBore As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkBoreDwell As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkCurve As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkDrill As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkFineBore As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkFree As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkIntFormat As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkLace As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkMMisc As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkMacro As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkMacroRotate As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkMinMax As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkMisc As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkNumFormat As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkOperCW As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkPeckDrill As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkPencil As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkPocket As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkProfile As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkReam As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents chkReamDwell As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
#End Region 
End Class
