' Declares the fields of a Windows Forms window, frmPostConfig, which inherits Form and carries
' the designer-generated attribute. The fields fall into three groups: file, font, color and print
' dialogs; group boxes and check boxes; and message and working strings. No field is given a value
' here. Option Strict Off lets code using these fields rely on implicit narrowing conversions and
' late-bound calls.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The tooltip and dialogs are Public fields without WithEvents, so no Handles clause can bind
    ''' to their events. Because the class is Friend, they are reachable only from inside this
    ''' assembly.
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
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses.
    ''' Assigning a new object to one of these fields moves that binding to the new object.
    ''' </summary>
    Friend WithEvents fraPostLicense As System.Windows.Forms.GroupBox
    Friend WithEvents fraLibraryVersion As System.Windows.Forms.GroupBox
    Friend WithEvents fraCAMWorksVersion As System.Windows.Forms.GroupBox
    Friend WithEvents fraMachine As System.Windows.Forms.GroupBox
    Friend WithEvents fraProgramOptionalStop As System.Windows.Forms.GroupBox
    Friend WithEvents fraSetupQuestions As System.Windows.Forms.GroupBox
    Friend WithEvents chkSetupQuestionsAbsInc As System.Windows.Forms.CheckBox
    Friend WithEvents fraLatheSpindleOperation As System.Windows.Forms.GroupBox
    Friend WithEvents chkSpindleOpSpindleCode As System.Windows.Forms.CheckBox
    Friend WithEvents chkSpindleOpCoolant As System.Windows.Forms.CheckBox
    Friend WithEvents chkSpindleOpSubWorkCoord As System.Windows.Forms.CheckBox
    Friend WithEvents chkSpindleOpWorkCoord As System.Windows.Forms.CheckBox
    Friend WithEvents cmdPostOpUnselect As System.Windows.Forms.Button
    Friend WithEvents cmdPostOpSelect As System.Windows.Forms.Button
    Friend WithEvents chkTurnBaxisSimultaneus As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetupQuestionsCoolant As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetupQuestionsSubWorkCoord As System.Windows.Forms.CheckBox
    Friend WithEvents chkSetupQuestionsWorkCoord As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The Msg strings are Public, so other code in the assembly can read or replace them. Like
    ''' every String field here, each starts as Nothing until it is assigned.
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
    ''' Dim at class level makes these fields Private, so only code inside frmPostConfig can touch
    ''' them.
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
    Dim Post As String 'for svra.lib file carry over
    Dim Section As String 'for svra.lib file carry over
    Dim StarSection As String
    Dim PostName As String
    Dim Dummy As String
    ''' <summary>
    ''' A Short holds -32768 to 32767. With VB's default overflow checking, storing a count beyond
    ''' that range throws an OverflowException, even with Option Strict Off.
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
    Dim LatheOperSetup As String
    Dim LatheSpindleOp As String
    Dim AttachQuestion As String
    Dim SetupQuestion As String
    Dim OperType As String
    ''' <summary>
    ''' These Integer fields start at 0, not Nothing, until they are assigned.
    ''' </summary>
    Dim ThreeLibraryFiles As Integer
    Dim TotalNumberOfTurrets As Integer
    Dim SpindleOp As String
End Class
