Partial Friend Class frmMachineType
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents mnuPreferences As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile8 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuMPSEditor As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuMPSHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile9 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuEDMEditor As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEDMSetup As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEDMHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile10 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuECEditor As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile6 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile7 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents _mnuFileArray_0 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuFileArray_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuFileArray_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuFileArray_3 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuUndo As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barEdit1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuCut As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCopy As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPaste As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuContents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTurnContents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEDMPostReference As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAllCommands As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barHelp1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuAboutPost As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents cmdView As System.Windows.Forms.Button
    Public WithEvents tmrCheckKey As System.Windows.Forms.Timer
    Public WithEvents tmrTest As System.Windows.Forms.Timer
    Public WithEvents lstControllerType As System.Windows.Forms.ListBox
    Public WithEvents fraControllerType As System.Windows.Forms.GroupBox
    Public WithEvents optTypeMill As System.Windows.Forms.RadioButton
    Public WithEvents optTypeLathe As System.Windows.Forms.RadioButton
    Public WithEvents optTypeMillTurn As System.Windows.Forms.RadioButton
    Public WithEvents fraMachine As System.Windows.Forms.GroupBox
    Public WithEvents lstController As System.Windows.Forms.ListBox
    Public WithEvents fraControllerName As System.Windows.Forms.GroupBox
    Public WithEvents txtMachType As System.Windows.Forms.TextBox
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents lblMachineType As System.Windows.Forms.Label
    Public WithEvents mnuFileArray As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
#End Region
End Class
