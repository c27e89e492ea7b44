''' <summary>
''' The MDI parent that frmPostConfig puts itself into (New, in
''' frmPostConfig.ConstructorAndMenus.Designer.vb) and sizes itself to (frmPostConfig_Resize).
''' </summary>
Friend Class MDIZenronex
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
End Class
