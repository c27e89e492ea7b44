Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Dim PostActual(200) As String
    Dim SectionActual(200) As String
    Dim SavedSections(200) As String
    Dim MscSections(200) As String
    Dim IgnoredSections(50) As String
    Dim IgnoredClc(50) As String
    Dim IgnoredOperQuestions(20) As String
    Dim IgnoredAttach(20) As String
    Dim IgnoredSetup(20) As String
    Dim VelvitraExtraSetup(20) As String

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = MDIHeiden
        MDIHeiden.Show()
    End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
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
    Public WithEvents _mnuMPSEditor_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuMPSEditor_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents barFile9 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents _mnuEDMEditor_1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuEDMEditor_2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents _mnuEDMEditor_3 As System.Windows.Forms.ToolStripMenuItem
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
    Public WithEvents _lblMachineCode_1 As System.Windows.Forms.Label
    Public WithEvents txtTraverse As System.Windows.Forms.TextBox
    Public WithEvents txtMillHome As System.Windows.Forms.TextBox
    Public WithEvents txtMachineName As System.Windows.Forms.TextBox
    Public WithEvents txtController As System.Windows.Forms.TextBox
    Public WithEvents lblTraverse As System.Windows.Forms.Label
    Public WithEvents lblMillHome As System.Windows.Forms.Label
    Public WithEvents lblControllerNAme As System.Windows.Forms.Label
    Public WithEvents lblMachineName As System.Windows.Forms.Label
    Public WithEvents fraMachName As System.Windows.Forms.GroupBox
    Public WithEvents txtMachCode As System.Windows.Forms.TextBox
#End Region
End Class
