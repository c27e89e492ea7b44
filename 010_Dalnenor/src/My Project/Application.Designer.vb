Namespace My
    ' The program's start: the launcher (or another configurator) writes postinfo beside the exe,
    ' it is read here before frmPostConfig is created, and frmPostConfig opens in MDIDalnenor.
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            GetTemplates()
            Me.MainForm = Global.Dalnenor.frmPostConfig
        End Sub
    End Class
End Namespace
