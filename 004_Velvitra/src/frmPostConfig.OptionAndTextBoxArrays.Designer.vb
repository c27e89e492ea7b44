Partial Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents optSeq As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optXAxis As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optYAxis As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents txtMMisc As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtRotate As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtSeq As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txtTilt As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
