<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MDIDalnenor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.IsMdiContainer = True
        Me.ClientSize = New System.Drawing.Size(1270, 940)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "MDIDalnenor"
        Me.Text = "Post Configuration"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
End Class
