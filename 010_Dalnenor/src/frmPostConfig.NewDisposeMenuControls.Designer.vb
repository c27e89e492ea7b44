Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	'********************************************************************************************
	'frmPostConfig
	'
	'   This module is designed as an editor for reading, writing, editing M-80 post processors
	'
	'Created 04/05/2001
    '*********************************************************************************************

    '/////////////////////////////////
    '   ERROR MESSAGES
    '/////////////////////////////////
    Dim Msg1 As String = "File Error"
	Dim Msg2 As String = "Source file was not created by CYDAREL or wrong format, Please select another source file."
	Dim Msg3 As String = "This file already exists -"
	
	Dim Msg11 As String = "Editor"
	Dim Msg12 As String = "Error"
	Dim Msg13 As String = "Save As"
	''' <summary>
	''' Begins with a space so it reads correctly when appended after the rejected text.
	''' </summary>
	Dim Msg14 As String = " is not allowed in Filename"
	Dim Msg33 As String = "Do you want to replace it?"
	Dim Msg34 As String = "Do you want to save the changes you made to"
	Dim Msg35 As String = "Section code text box"
	Dim Msg36 As String = "Compiler Errors"
	Dim Msg37 As String = "No Compiler Errors"
	
    ''' <summary>
    ''' Each array declared as (200) holds 201 entries, indexes 0 through 200, and
    ''' IgnoredSections(25) holds 26, so a loop bound equal to the declared number is inclusive.
    ''' </summary>
    Public PostActual(200) As String
    Public SectionActual(200) As String

    Public SavedSections(200) As String
	Dim MscSections(200) As String
	Dim IgnoredSections(25) As String
	Dim IgnoredClc(50) As String
	Dim IgnoredOperQuestions(20) As String
    Dim IgnoredAttach(20) As String
    Dim IgnoredSetup(20) As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' MdiParent is set only after InitializeComponent so the designer settings are applied
        ' first. Assigning it throws ArgumentException if MDIDalnenor is not an MDI container, and
        ' My.Forms creates the parent's default instance if none exists yet.
        Me.MdiParent = My.Forms.MDIDalnenor
        ' Showing the parent gives this child form a visible host window even when the editor is
        ' the first form opened.
        My.Forms.MDIDalnenor.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Designer components are released only on an explicit Dispose, not when called from a
        ' finalizer.
        If Disposing Then
            ' components stays Nothing when no designer control needed a container.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose must run in both cases so the form's own resources are released.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses, and Public
    ''' lets other forms reach them.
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
    Public WithEvents lblMachineCode As System.Windows.Forms.Label
    Public WithEvents txtTraverse As System.Windows.Forms.TextBox
    Public WithEvents txtMillHome As System.Windows.Forms.TextBox
    Public WithEvents txtMachineName As System.Windows.Forms.TextBox
    Public WithEvents txtController As System.Windows.Forms.TextBox
    Public WithEvents lblTraverse As System.Windows.Forms.Label
    Public WithEvents lblMillHome As System.Windows.Forms.Label
    Public WithEvents lblControllerNAme As System.Windows.Forms.Label
    Public WithEvents lblMachineName As System.Windows.Forms.Label
    Public WithEvents fraMachName As System.Windows.Forms.GroupBox

End Class
