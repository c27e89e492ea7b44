Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Friend WithEvents mnuPreferences As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile5 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents mnuECEditor As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile6 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile7 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents mnuFileArray1 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuFileArray2 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuFileArray3 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuFileArray4 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuUndo As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile11 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents mnuCut As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuCopy As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuPaste As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuContents As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuTurnContents As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuEDMPostReference As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuAllCommands As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents helpBar1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents dlgOpenOpen As System.Windows.Forms.OpenFileDialog
	Friend WithEvents fraPostOperations As System.Windows.Forms.GroupBox
	Friend WithEvents fraMillTurnSetupOperations As System.Windows.Forms.GroupBox
	Friend WithEvents fraTurnSetupOperation As System.Windows.Forms.GroupBox
	Friend WithEvents chkTurnSetupCoolant As System.Windows.Forms.CheckBox
	Friend WithEvents chkTurnSetupSubCoord As System.Windows.Forms.CheckBox
	Friend WithEvents chkTurnSetupWorkCoord As System.Windows.Forms.CheckBox
	Friend WithEvents chkTurnSetupAbsInc As System.Windows.Forms.CheckBox
	Friend WithEvents fraMillSetupOperation As System.Windows.Forms.GroupBox
	Friend WithEvents chkMillSetupCoolant As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillSetupSubCoord As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillSetupWorkCoord As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillSetupAbsInc As System.Windows.Forms.CheckBox
	Friend WithEvents fraProgramOptionalStop As System.Windows.Forms.GroupBox
	Public WithEvents fraOptionalStop As System.Windows.Forms.GroupBox
	Public WithEvents chkOptionalStop As System.Windows.Forms.CheckBox
	Public WithEvents TextBox3 As System.Windows.Forms.TextBox
	Public WithEvents Button131 As System.Windows.Forms.Button
	Public WithEvents lblOptionalStop As System.Windows.Forms.Label
	Public WithEvents txtOptionalStop As System.Windows.Forms.Label
	Public WithEvents fraProgramStop As System.Windows.Forms.GroupBox
	Public WithEvents chkProgramStop As System.Windows.Forms.CheckBox
	Public WithEvents lblProgramStop As System.Windows.Forms.Label
	Public WithEvents txtProgramStop As System.Windows.Forms.Label
	Friend WithEvents fraMillSubSpindleOperation As System.Windows.Forms.GroupBox
	Friend WithEvents chkMillSubSpindleSpindleDirection As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillSubSpindleCoolant As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillSubSpindleSubWork As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillSubSpindleWorkCoord As System.Windows.Forms.CheckBox
	Public WithEvents txtOperationCode As System.Windows.Forms.TextBox
#End Region 
End Class
