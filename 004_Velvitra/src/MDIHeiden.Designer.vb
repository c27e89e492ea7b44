<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class MDIHeiden
	Inherits System.Windows.Forms.Form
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
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.SuspendLayout()
		Me.IsMdiContainer = True
		Me.BackColor = System.Drawing.SystemColors.AppWorkspace
		Me.ClientSize = New System.Drawing.Size(1016, 734)
		Me.Location = New System.Drawing.Point(0, 0)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Name = "MDIHeiden"
		Me.Text = "Velvitra"
		Me.ResumeLayout(False)
	End Sub
End Class
