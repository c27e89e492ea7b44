' Declares a Windows Forms child window that opens inside the frmPostGenerater MDI parent,
' together with its menu items, toolbar buttons, file, font, color and print dialogs, state flags
' and message strings. The constructor builds the controls with InitializeComponent, attaches the
' window to that parent and shows the parent, so creating this form also brings the parent up.
' Dispose frees the component container before the base form is disposed.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMachineType
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		' My.Forms returns the parent's default instance and creates it on first access, so this
		' line may construct the parent. Setting MdiParent throws an ArgumentException unless that
		' form is an MDI container.
		Me.MdiParent = My.Forms.frmPostGenerater
		My.Forms.frmPostGenerater.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Managed components are released only on an explicit Dispose, not during finalization;
		' the base Dispose runs in both cases.
		If Disposing Then
			' components stays Nothing when no designer component needs the container, so the
			' check avoids a NullReferenceException.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets Handles clauses attach click handlers to these menu items.
	''' </summary>
	Public WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuClose As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents barFile1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents barFile2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuDelete As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents barFile3 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents mnuCompile As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents barFile4 As System.Windows.Forms.ToolStripSeparator
#End Region 
	''' <summary>
	''' These dialogs are declared without New, so each one is Nothing until it is assigned.
	''' </summary>
	Public dlgHelpOpen As System.Windows.Forms.OpenFileDialog
	Public dlgHelpSave As System.Windows.Forms.SaveFileDialog
	Public dlgHelpFont As System.Windows.Forms.FontDialog
	Public dlgHelpColor As System.Windows.Forms.ColorDialog
	Public dlgHelpPrint As System.Windows.Forms.PrintDialog
	Public cdlHelpOpen As System.Windows.Forms.OpenFileDialog
	Public cdlHelpSave As System.Windows.Forms.SaveFileDialog
	Public cdlHelpFont As System.Windows.Forms.FontDialog
	Public cdlHelpColor As System.Windows.Forms.ColorDialog
	Public cdlHelpPrint As System.Windows.Forms.PrintDialog
	Public dlgCompileOpen As System.Windows.Forms.OpenFileDialog
	Public dlgCompileSave As System.Windows.Forms.SaveFileDialog
	Public dlgCompileFont As System.Windows.Forms.FontDialog
	Public dlgCompileColor As System.Windows.Forms.ColorDialog
	Public dlgCompilePrint As System.Windows.Forms.PrintDialog
	Public dlgDeleteOpen As System.Windows.Forms.OpenFileDialog
	Public dlgDeleteSave As System.Windows.Forms.SaveFileDialog
	Public dlgDeleteFont As System.Windows.Forms.FontDialog
	Public dlgDeleteColor As System.Windows.Forms.ColorDialog
	Public dlgDeletePrint As System.Windows.Forms.PrintDialog
	Public dlgSaveOpen As System.Windows.Forms.OpenFileDialog
	Public dlgSaveSave As System.Windows.Forms.SaveFileDialog
	Public dlgSaveFont As System.Windows.Forms.FontDialog
	Public dlgSaveColor As System.Windows.Forms.ColorDialog
	Public dlgSavePrint As System.Windows.Forms.PrintDialog
	Public dlgOpenOpen As System.Windows.Forms.OpenFileDialog
	''' <summary>
	''' The toolbar buttons are declared WithEvents so their click events can be handled like the
	''' menu items.
	''' </summary>
	Public WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
	Public WithEvents NewSource As System.Windows.Forms.ToolStripButton
	Public WithEvents OpenSource As System.Windows.Forms.ToolStripButton
	Public WithEvents DeleteSource As System.Windows.Forms.ToolStripButton
	Public WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents ItemHelp As System.Windows.Forms.ToolStripButton
	Public WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents Compile As System.Windows.Forms.ToolStripButton
	Public WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents Pref As System.Windows.Forms.ToolStripButton
	
	Public Exec As String
	
	''' <summary>
	''' Class-level Dim fields are Private, and these Short flags start at 0.
	''' </summary>
	Dim KeyCounter As Short
	Dim LatheFlag As Short
	Dim MillLegacy As Short
	Dim LatheLegacy As Short
	
	''' <summary>
	''' The upper bound is 500, so the array holds 501 strings (indices 0 through 500), and each one
	''' starts as Nothing.
	''' </summary>
	Dim PostArray(500) As String
	
	''' <summary>
	''' Field initializers run after MyBase.New and before InitializeComponent, so these strings are
	''' set before any form code can read them.
	''' </summary>
	Public Msg1 As String = "File Error"
	Public Msg2 As String = "Source file was not created by CYDAREL or wrong format, Please select another source file."
	Public Msg3 As String = "This file already exists -"
	Public Msg11 As String = "Editor"
	Public Msg12 As String = "Error"
	Public Msg13 As String = "Save As"

End Class
