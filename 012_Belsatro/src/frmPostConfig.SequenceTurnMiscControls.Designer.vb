Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents chkForceMaxRPMPerToolChange As System.Windows.Forms.CheckBox
	Public WithEvents chkOperMaxRPMModal As System.Windows.Forms.CheckBox
	Public WithEvents chkSignXFront As System.Windows.Forms.CheckBox
	Public WithEvents chkDebug As System.Windows.Forms.CheckBox
	Public WithEvents chkSignX As System.Windows.Forms.CheckBox
	Public WithEvents chkFlipArc As System.Windows.Forms.CheckBox
	Public WithEvents fraRadDiam As System.Windows.Forms.GroupBox
	Public WithEvents fraMiscSeq As System.Windows.Forms.GroupBox
	Public WithEvents txtSeqStart As System.Windows.Forms.TextBox
	Public WithEvents fraMiscSeqOut As System.Windows.Forms.GroupBox
	Public WithEvents optSeqOperationSeq As System.Windows.Forms.RadioButton
	Public WithEvents optSeqToolSeq As System.Windows.Forms.RadioButton
	Public WithEvents optSeqNoSeq As System.Windows.Forms.RadioButton
	Public WithEvents optSeq3Places As System.Windows.Forms.RadioButton
	Public WithEvents optSeq4Places As System.Windows.Forms.RadioButton
	Public WithEvents optSeqFloating As System.Windows.Forms.RadioButton
	Public WithEvents txtSeqMax As System.Windows.Forms.TextBox
	Public WithEvents txtSeqIncrement As System.Windows.Forms.TextBox
	Public WithEvents lblMaxSeq As System.Windows.Forms.Label
	Public WithEvents lblSeqInc As System.Windows.Forms.Label
	Public WithEvents _lblStartSeq_0 As System.Windows.Forms.Label
	Public WithEvents fraArcOutput As System.Windows.Forms.GroupBox
	Public WithEvents fraArcCenters As System.Windows.Forms.GroupBox
	Public WithEvents optArcIncCenterStart As System.Windows.Forms.RadioButton
	Public WithEvents optArcAbsoluteCenter As System.Windows.Forms.RadioButton
	Public WithEvents optArcAbsIncStartCenter As System.Windows.Forms.RadioButton
	Public WithEvents optArcIncStartCenter As System.Windows.Forms.RadioButton
	Public WithEvents fraMaxRadius As System.Windows.Forms.GroupBox
	Public WithEvents txtLibrary As System.Windows.Forms.TextBox
	Public WithEvents lblTurningCode As System.Windows.Forms.Label
	Public WithEvents fraTurning As System.Windows.Forms.GroupBox
	Public WithEvents fraTurnMisc As System.Windows.Forms.GroupBox
	Public WithEvents chkMiscChuckPressure As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscTurretRotation As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscXGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscZGuageLength As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscWorkSubCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscPartsCatcher As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscToolOffset As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscDirectRPM As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscSpindleRange As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscCoolant As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscToolTipCenter As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscAbsInc As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscXToolChangePos As System.Windows.Forms.CheckBox
	Public WithEvents chkMiscZToolChangePos As System.Windows.Forms.CheckBox
	Public WithEvents fraRough As System.Windows.Forms.GroupBox
#End Region 
End Class
