Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array bounds are inclusive, so PostActual(200) holds 201 entries, indexes 0 to 200. Any
    ''' index above the declared bound throws IndexOutOfRangeException. The same applies to each
    ''' array below, for example IgnoredSections(20) with 21 slots.
    ''' </summary>
    Dim PostActual(200) As String
    Dim SectionActual(200) As String
    Dim SavedSections(200) As String
    Dim MscSections(200) As String
    Dim IgnoredSections(20) As String
    Dim IgnoredClc(50) As String
    Dim IgnoredOperQuestions(50) As String
    Dim IgnoredAttach(20) As String
    Dim IgnoredSetup(20) As String
    Dim IgnoredGGcode(50) As String
    Dim IgnoredMMcode(50) As String
    ''' <summary>
    ''' SavedQuestions and Svar hold Short values, so each entry must stay within -32768 to 32767.
    ''' </summary>
    Dim SavedQuestions(50) As Short
    Dim Svar(50) As Short
    Dim InsOper(50) As String

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' Assigning MdiParent requires MDISiemens to be an MDI container, or WinForms throws
		' ArgumentException. The parent is shown next so this child has a visible window to open
		' inside.
		Me.MdiParent = MDISiemens
        MDISiemens.Show()
	End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The component list is released only on an explicit Dispose. During finalization, other
        ' managed objects may already be collected and must not be touched.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in both cases, so the form's window handle is always released.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' With WithEvents fields, Handles clauses can bind event handlers. Assigning a new control to
    ''' one of these fields moves those handlers from the old control to the new one.
    ''' </summary>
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
    Public WithEvents tmrCheckKey As System.Windows.Forms.Timer
    Public WithEvents _cboMetric_1 As System.Windows.Forms.ComboBox
    Public WithEvents lblShiftPlaces As System.Windows.Forms.Label
    Public WithEvents fraMetric As System.Windows.Forms.GroupBox
    Public WithEvents _chkIntFormat_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chkIntFormat_1 As System.Windows.Forms.CheckBox
    Public WithEvents fraInteger As System.Windows.Forms.GroupBox
    Public WithEvents _cboGlobal_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cboGlobal_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cboGlobal_1 As System.Windows.Forms.ComboBox
    Public WithEvents lblIntLeft As System.Windows.Forms.Label
    Public WithEvents lblRightDec As System.Windows.Forms.Label
    Public WithEvents lblLeftDec As System.Windows.Forms.Label
    Public WithEvents fraGlobal As System.Windows.Forms.GroupBox
    Public WithEvents _chkNumFormat_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chkNumFormat_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chkNumFormat_2 As System.Windows.Forms.CheckBox
    Public WithEvents fraNumber As System.Windows.Forms.GroupBox
    Public WithEvents fraFormat As System.Windows.Forms.GroupBox
    Public WithEvents opt2Axis As System.Windows.Forms.RadioButton
    Public WithEvents opt4Axis As System.Windows.Forms.RadioButton
    Public WithEvents fraSystem As System.Windows.Forms.GroupBox
    Public WithEvents _optMacroCall_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optMacroCall_1 As System.Windows.Forms.RadioButton
#End Region
End Class
