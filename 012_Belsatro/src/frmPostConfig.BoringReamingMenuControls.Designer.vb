Option Strict Off
Option Explicit On

Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Declaring these fields WithEvents lets any method with a Handles clause on them receive the
    ''' control's events, and assigning a different control to a field moves those handlers to it.
    ''' Renaming a field means renaming every Handles clause that names it.
    ''' </summary>
    Public WithEvents _fraOperFineBore_1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The SubCoord boxes are Friend while the other boxes in each group are Public, so code
    ''' outside this assembly can reach every option here except these.
    ''' </summary>
    Friend WithEvents chkFineBoreSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkFineBoreYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkFineBoreXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkFineBoreShift As System.Windows.Forms.CheckBox
    Public WithEvents chkFineBoreCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkFineBoreWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkFineBoreAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents _fraOperBoring_1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBoreSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkBoreYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkBoreXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkBoreCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkBoreWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkBoreAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents fraReaming As System.Windows.Forms.GroupBox
    Public WithEvents _fraOperReam_1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkReamSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkReamYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkReamXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkReamCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkReamWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkReamAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents _fraOperReamDwell_1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkReamDwellSubCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkReamDwellYToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkReamDwellXToolPos As System.Windows.Forms.CheckBox
    Public WithEvents chkReamDwellDwell As System.Windows.Forms.CheckBox
    Public WithEvents chkReamDwellCoolant As System.Windows.Forms.CheckBox
    Public WithEvents chkReamDwellWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkReamDwellAbsInc As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This is the one text field among the boring and reaming options, so code that treats them
    ''' all as check boxes has to skip it.
    ''' </summary>
    Public WithEvents txtBoreCode As System.Windows.Forms.TextBox
    Public WithEvents cmdMillBoreReamSelect As System.Windows.Forms.Button
    Public WithEvents cmdMillBoreReamUnSelect As System.Windows.Forms.Button
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsSaveAs As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDelete As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCompile As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents barFile4 As System.Windows.Forms.ToolStripSeparator
End Class
