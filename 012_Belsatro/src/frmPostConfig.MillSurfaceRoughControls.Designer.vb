Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents chkFreeCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkFreeWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkFreeAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents _fraMillCurve_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkCurveSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkCurveYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkCurveXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkCurveCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkCurveWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkCurveAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents _fraMillTopo_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkTopoSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkTopoYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkTopoXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkTopoCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkTopoWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkTopoAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents _fraMillRough_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkMillRoughSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkMillRoughYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkMillRoughXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkMillRoughCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkMillRoughWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkMillRoughAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents _fraMillUV_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkMultiaxisSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkMultiaxisYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkMultiaxisXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkMultiaxisCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkMultiaxisWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkMultiaxisAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents _fraMillSlice_1 As System.Windows.Forms.GroupBox
	Friend WithEvents chkSliceSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkSliceYToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkSliceXToolPos As System.Windows.Forms.CheckBox
	Public WithEvents chkSliceCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkSliceWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkSliceAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents lblMill3DCode As System.Windows.Forms.Label
	Friend WithEvents fraGunDrilling As System.Windows.Forms.GroupBox
	Friend WithEvents fraGunDrillingSupport As System.Windows.Forms.GroupBox
#End Region 
End Class
