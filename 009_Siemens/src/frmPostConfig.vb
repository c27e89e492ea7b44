' Declares the state of a Windows Forms form: file, font, colour and print dialogs, a toolbar
' whose buttons are split into groups by separators, public message strings and private string
' fields. The class is partial and holds no methods here, so each field is set and read by other
' parts of the class or by callers, and every object and string field is Nothing until assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' The dialogs are Public, so code outside the form can read, configure or replace any of them
	''' directly.
	''' </summary>
	Public dlgSaveSave As System.Windows.Forms.SaveFileDialog
	Public dlgOpenOpen As System.Windows.Forms.OpenFileDialog
	Public dlgDeleteOpen As System.Windows.Forms.OpenFileDialog
	Public dlgDeleteSave As System.Windows.Forms.SaveFileDialog
	Public dlgDeleteFont As System.Windows.Forms.FontDialog
	Public dlgDeleteColor As System.Windows.Forms.ColorDialog
	Public dlgDeletePrint As System.Windows.Forms.PrintDialog
	Public dlgSaveAsSave As System.Windows.Forms.SaveFileDialog
	Public dlgCompileOpen As System.Windows.Forms.OpenFileDialog
	Public dlgCompileSave As System.Windows.Forms.SaveFileDialog
	Public dlgCompileFont As System.Windows.Forms.FontDialog
	Public dlgCompileColor As System.Windows.Forms.ColorDialog
	Public dlgCompilePrint As System.Windows.Forms.PrintDialog
	Public dlgHelpOpen As System.Windows.Forms.OpenFileDialog
	Public dlgHelpSave As System.Windows.Forms.SaveFileDialog
	Public dlgHelpFont As System.Windows.Forms.FontDialog
	Public dlgHelpColor As System.Windows.Forms.ColorDialog
	Public dlgHelpPrint As System.Windows.Forms.PrintDialog
	''' <summary>
	''' WithEvents lets methods in the partial class handle the toolbar and its buttons through
	''' Handles clauses, and assigning a new object to one of these fields moves those handlers to
	''' it.
	''' </summary>
	Friend WithEvents tbrToolBar As System.Windows.Forms.ToolStrip
	Friend WithEvents CloseSource As System.Windows.Forms.ToolStripButton
	Friend WithEvents Open As System.Windows.Forms.ToolStripButton
	Friend WithEvents Save As System.Windows.Forms.ToolStripButton
	Friend WithEvents Delete As System.Windows.Forms.ToolStripButton
	Friend WithEvents Print As System.Windows.Forms.ToolStripButton
	Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents Cut As System.Windows.Forms.ToolStripButton
	Friend WithEvents Copy As System.Windows.Forms.ToolStripButton
	Friend WithEvents Paste As System.Windows.Forms.ToolStripButton
	Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents Undo As System.Windows.Forms.ToolStripButton
	Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents Help As System.Windows.Forms.ToolStripButton

	''' <summary>
	''' These message strings are Public and have no initializer, so a caller sees Nothing until
	''' some code fills them.
	''' </summary>
	Public Msg1 As String
	Public Msg2 As String
	Public Msg3 As String
	Public Msg11 As String
	Public Msg12 As String
	Public Msg13 As String
	Public Msg14 As String
	Public Msg33 As String
	Public Msg34 As String
	Public Msg35 As String
	Public Msg36 As String
	Public Msg37 As String
	''' <summary>
	''' Class-level Dim fields are Private, so they are visible only inside this class across all
	''' its partial parts.
	''' </summary>
	Dim T As String
	Dim F As String
	Dim y As String
	Dim n As String
	Dim NO181 As String
	Dim NO360 As String
	Dim COORD As String
	Dim RADIAL As String
	Dim CENTER As String
	Dim Post As String
	Dim Section As String
	Dim StarSection As String
	Dim PostName As String
	Dim Dummy As String
	''' <summary>
	''' Short holds -32768 to 32767, and a count past that throws an OverflowException under Visual
	''' Basic's default overflow checking.
	''' </summary>
	Dim CharCount As Short
	Dim InitCodes As String
	Dim ResetReg As String
	Dim GGcode As String
	Dim MMcode As String
	Dim Drill As String
	Dim Profile As String
	Dim Misc As String
	Dim Rough As String
	Dim Groove As String
	Dim Thread As String
	Dim Cutoff As String
	Dim Bar As String
	Dim Tail As String
	Dim AttachQuestion As String
	Dim SetupQuestion As String
	Dim OperType As String
End Class
