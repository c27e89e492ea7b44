' Declares the fields of a Windows Forms form: common file, font, colour and print dialogs, a
' toolbar of buttons and separators, a check box, radio button and group box, public message
' strings, and private string and Short state. No methods appear here. Option Strict Off lets
' other parts of the class use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' The tooltip and dialogs are Public fields, so any code holding this form can reach and
	''' reconfigure them directly instead of going through properties.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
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
	''' WithEvents lets methods with a Handles clause receive these controls' events; assigning a
	''' different control to one of these fields moves those handlers to the new control.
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
	Friend WithEvents chkProbe As System.Windows.Forms.CheckBox
	Friend WithEvents optProbing As System.Windows.Forms.RadioButton
	Friend WithEvents fraProbe As System.Windows.Forms.GroupBox

	''' <summary>
	''' These public message strings hold Nothing until assigned; VB concatenation and Len treat
	''' Nothing like an empty string, but calling a String method on it throws
	''' NullReferenceException.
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
	Public Msg38 As String
	Public Msg39 As String
	Public Msg40 As String

	''' <summary>
	''' Dim at class level makes these fields Private to the form; like the messages, each string
	''' starts as Nothing.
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
	''' Short holds -32768 to 32767, so adding 1 to 32767 raises OverflowException, since VB checks
	''' integer overflow by default.
	''' </summary>
	Dim CharCount As Short
	Dim InitCodes As String
	Dim ResetReg As String
	Dim GGcode As String
	Dim MMcode As String
	Dim Lace As String
	Dim Pocket As String
	Dim Profile As String
	Dim Misc As String
	Dim UVcut As String
	Dim Slice As String
	Dim Rough As String
	Dim Curve As String
	Dim Topo As String
	Dim Freeform As String
	Dim Pencil As String
	Dim Macro As String
	Dim Drill As String
	Dim Spot As String
	Dim Peck As String
	Dim VarPeck As String
	Dim FastPeck As String
	Dim Tap As String
	Dim RevTap As String
	Dim Bore As String
	Dim Ream As String
	Dim BoreDwell As String
	Dim ReamDwell As String
	Dim BackBore As String
	Dim FineBore As String
	Dim AttachQuestion As String
	Dim SetupQuestion As String
	Dim HiedenhainStyle As String
	''' <summary>
	''' KeyCounter has the same Short range as CharCount, so a count that reaches 32767 and is
	''' incremented once more throws an exception instead of wrapping to -32768.
	''' </summary>
	Dim KeyCounter As Short
End Class
