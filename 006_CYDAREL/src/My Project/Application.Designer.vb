Namespace My
    ' The program's start: frmPostGenerater is the MDI parent that frmMachineType attaches to, so its
    ' default instance is the main form.
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CYDAREL.frmPostGenerater
        End Sub
    End Class
End Namespace
