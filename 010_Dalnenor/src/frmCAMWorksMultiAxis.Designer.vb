<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmCAMWorksMultiAxis
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtZSecondRotaryDirection As System.Windows.Forms.TextBox
	Public WithEvents txtYSecondRotaryDirection As System.Windows.Forms.TextBox
	Public WithEvents txtXSecondRotaryDirection As System.Windows.Forms.TextBox
	Public WithEvents lblZSecondRotaryDirection As System.Windows.Forms.Label
	Public WithEvents lblYSecondRotaryDirection As System.Windows.Forms.Label
	Public WithEvents lblXSecondRotaryDirection As System.Windows.Forms.Label
	Public WithEvents fraSecondRotaryDirection As System.Windows.Forms.GroupBox
	Public WithEvents txtZFirstRotaryDirection As System.Windows.Forms.TextBox
	Public WithEvents txtYFirstRotaryDirection As System.Windows.Forms.TextBox
	Public WithEvents txtXFirstRotaryDirection As System.Windows.Forms.TextBox
	Public WithEvents lblZFirstRotaryDirection As System.Windows.Forms.Label
	Public WithEvents lblYFirstRotaryDirection As System.Windows.Forms.Label
	Public WithEvents lblXFirstRotaryDirection As System.Windows.Forms.Label
	Public WithEvents fraFirstRotaryDirection As System.Windows.Forms.GroupBox
	Public WithEvents txtZSpindleDirection As System.Windows.Forms.TextBox
	Public WithEvents txtYSpindleDirection As System.Windows.Forms.TextBox
#End Region
End Class
