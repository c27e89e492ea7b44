''' <summary>
''' The MDI parent that frmPostConfig puts itself into (frmPostConfig.Designer.vb New) and sizes
''' itself to (frmPostConfig_Resize).
''' </summary>
Friend Class MDIHeiden
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
End Class
