' Declares the fields of a Windows Forms window: a tooltip, several file, font, colour and print
' dialogs, and check boxes, radio buttons, group boxes, text boxes, labels and buttons, followed
' by private String, Short and Integer fields that keep values between calls on the same instance.
' Option Strict Off allows implicit narrowing conversions and late binding in this class, while
' Option Explicit On still demands that every variable be declared.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' The dialogs and the tooltip are Public rather than Friend, so code outside the assembly
	''' holding a reference to the form can also read or replace them.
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
	''' Friend keeps these controls visible only inside the assembly, and WithEvents lets methods of
	''' this class handle their events through Handles clauses; assigning a new control to one of
	''' these fields moves those handlers to the new control.
	''' </summary>
	Friend WithEvents chk5AxisMultiaxis As System.Windows.Forms.CheckBox
	Friend WithEvents chk4AxisMultiaxis As System.Windows.Forms.CheckBox
	Friend WithEvents fra5AxisPreposition As System.Windows.Forms.GroupBox
	Friend WithEvents chk5AxisPreposition As System.Windows.Forms.CheckBox
	Friend WithEvents chk4AxisPreposition As System.Windows.Forms.CheckBox
	Friend WithEvents fra3AxisRapidPlaneType As System.Windows.Forms.GroupBox
	''' <summary>
	''' Radio buttons in the same container clear each other when one is checked, so which of these
	''' are exclusive depends on the group box or form that holds each one.
	''' </summary>
	Friend WithEvents optTLPSafeZ As System.Windows.Forms.RadioButton
	Friend WithEvents optTLPStartZ As System.Windows.Forms.RadioButton
	Friend WithEvents optAsDefined As System.Windows.Forms.RadioButton
	Friend WithEvents optCylindrical As System.Windows.Forms.RadioButton
	Friend WithEvents chkMillOperSetup As System.Windows.Forms.CheckBox
	Friend WithEvents chkWorkCoordinate As System.Windows.Forms.CheckBox
	Friend WithEvents chkCoolantGunDrilling As System.Windows.Forms.CheckBox
	Friend WithEvents chkRapidMovesDuring As System.Windows.Forms.CheckBox
	Friend WithEvents fraProbe As System.Windows.Forms.GroupBox
	Friend WithEvents fraGunDrilling As System.Windows.Forms.GroupBox
	Friend WithEvents fraGunDrillingSupport As System.Windows.Forms.GroupBox
	Friend WithEvents chkGunLongCode As System.Windows.Forms.CheckBox
	Friend WithEvents chkGunCannedCycle As System.Windows.Forms.CheckBox
	Friend WithEvents fraMaxArcDeviation As System.Windows.Forms.GroupBox
	Friend WithEvents txtMaxArcDeviation As System.Windows.Forms.TextBox
	Friend WithEvents lblMaxArcDeviation As System.Windows.Forms.Label
	Friend WithEvents chkMaxArcDeviation As System.Windows.Forms.CheckBox
	Friend WithEvents fraHeadLength As System.Windows.Forms.GroupBox
	Friend WithEvents txtHeadLength As System.Windows.Forms.TextBox
	Friend WithEvents lblHeadLength As System.Windows.Forms.Label
	Friend WithEvents chkHeadLength As System.Windows.Forms.CheckBox
	Friend WithEvents fraProgramOptionalStop As System.Windows.Forms.GroupBox
	Friend WithEvents cmdPostOpUnselect As System.Windows.Forms.Button
	Friend WithEvents cmdPostOpSelect As System.Windows.Forms.Button
	Friend WithEvents fraMillOperSetup As System.Windows.Forms.GroupBox
	Friend WithEvents chkMillOperCoolant As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillOperCoord As System.Windows.Forms.CheckBox
	Friend WithEvents chkMillOperAbsInc As System.Windows.Forms.CheckBox
	Friend WithEvents optProbing As System.Windows.Forms.RadioButton
	Friend WithEvents optWorldCoordinates As System.Windows.Forms.RadioButton
#End Region
	''' <summary>
	''' Each String field starts as Nothing until assigned; VB concatenation and the = operator
	''' treat Nothing as an empty string, but calling an instance method on an unassigned one throws
	''' NullReferenceException.
	''' </summary>
	Private T As String
	Private F As String
	Private y As String
	Private n As String
	Private NO181 As String
	Private NO360 As String
	Private COORD As String
	Private RADIAL As String
	Private CENTER As String
	
	Private Post As String
	Private Section As String
	Private StarSection As String
	Private PostName As String
	Private Dummy As String
	''' <summary>
	''' Short holds only -32768 to 32767; with VB's default overflow checking, a count past 32767
	''' raises OverflowException instead of wrapping.
	''' </summary>
	Private CharCount As Short
	
	''' <summary>
	''' These fields are per instance, so two open copies of this form keep separate values.
	''' </summary>
	Private InitCodes As String
	Private ResetReg As String
	Private GGcode As String
	Private MMcode As String
	Private Lace As String
	Private Pocket As String
	Private Profile As String
	Private Misc As String
	Private UVcut As String
	Private Slice As String
	Private Rough As String
	Private Curve As String
	Private Topo As String
	Private Freeform As String
	Private Pencil As String
	Private Macro As String
	Private Drill As String
	Private Spot As String
	Private Peck As String
	Private VarPeck As String
	Private FastPeck As String
	Private Tap As String
	Private RevTap As String
	Private Bore As String
	Private Ream As String
	Private BoreDwell As String
	Private ReamDwell As String
	Private BackBore As String
	Private FineBore As String
	Private AttachQuestion As String
	Private SetupQuestion As String
	''' <summary>
	''' Unlike its neighbours, GunDrillingCoolant is an Integer, so it starts at 0 rather than
	''' Nothing, and under Option Strict Off a String assigned to it is converted implicitly,
	''' throwing InvalidCastException when the text is not numeric.
	''' </summary>
	Private GunDrillingCoolant As Integer
	Private GunDrill As String
	Private MillOperSetup As String
	Private Probe As String
End Class
