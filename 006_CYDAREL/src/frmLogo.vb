''' <summary>
''' The splash window frmPostGenerater shows at start; frmMachineType's tmrTest closes it.
''' </summary>
Friend Class frmLogo
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.ClientSize = New System.Drawing.Size(320, 120)
        Me.Text = "CYDAREL"
    End Sub
End Class
