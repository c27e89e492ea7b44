Option Strict Off
Option Explicit On


Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array bounds are upper bounds, not lengths: (200) gives 201 slots, indices 0 to 200. An
    ''' index past 200 raises IndexOutOfRangeException.
    ''' </summary>
    Public PostActual(200) As String
    Public SectionActual(200) As String
    Public SavedSections(200) As String
    Public MscSections(200) As String
    ''' <summary>
    ''' Each list has its own fixed capacity, for example 101 ignored sections against 51 ignored
    ''' CLC entries. Check the matching bound before raising a count.
    ''' </summary>
    Public IgnoredSections(100) As String
    Public IgnoredClc(50) As String
    Public IgnoredOperQuestions(50) As String
    '---- array for attachments or holder types we will ignore
    Public IgnoredAttach(20) As String
    Public IgnoredSetup(30) As String
    Public IgnoredGGcode(50) As String
    Public IgnoredMMcode(50) As String
    ''' <summary>
    ''' Short holds only -32768 to 32767, so larger values overflow here.
    ''' </summary>
    Public Svar(50) As Short

    ''' <summary>
    ''' This list has 51 slots, indices 0 to 50.
    ''' </summary>
    Public InsOper(50) As String

#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'This form is an MDI child.
        'This code simulates the VB6 
        ' functionality of automatically
        ' loading and showing an MDI
        ' child's parent.
        Me.MdiParent = My.Forms.MDIZenronex
        ' MdiParent alone does not make the child visible, so the parent is shown here as well.
        ' My.Forms.MDIZenronex creates the parent's default instance on first access, so each new
        ' editor attaches to that one shared parent.
        My.Forms.MDIZenronex.Show()
    End Sub
    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, never from a
        ' finalizer, where they may already be collected.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form must run on both paths so its own handles are freed.
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents mnuDummy As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuDelete As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuCompile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile4 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuPreferences As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile8 As System.Windows.Forms.ToolStripSeparator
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
    Public WithEvents EditBar1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuCut As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCopy As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPaste As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuContents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTurnContents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEDMPostReference As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuAllCommands As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents helpBar1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents lblMachineCode As System.Windows.Forms.Label
    Public WithEvents txtTraverse As System.Windows.Forms.TextBox
    Public WithEvents txtMachineName As System.Windows.Forms.TextBox
    Public WithEvents txtController As System.Windows.Forms.TextBox
    Public WithEvents lblTraverse As System.Windows.Forms.Label
    Public WithEvents lblControllerNAme As System.Windows.Forms.Label
    Public WithEvents lblMachineName As System.Windows.Forms.Label
    Public WithEvents fraMachName As System.Windows.Forms.GroupBox
    Public WithEvents txtMachCode As System.Windows.Forms.TextBox
    Public WithEvents tmrCheckKey As System.Windows.Forms.Timer
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _cboMetric_1 As System.Windows.Forms.ComboBox
    Public WithEvents lblShiftPlaces As System.Windows.Forms.Label
    Public WithEvents fraMetric As System.Windows.Forms.GroupBox
    Public WithEvents _chkIntFormat_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkIntFormat_1 As System.Windows.Forms.CheckBox
    Public WithEvents fraInteger As System.Windows.Forms.GroupBox
    Public WithEvents _cboGlobal_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cboGlobal_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cboGlobal_1 As System.Windows.Forms.ComboBox
#End Region 
End Class
