Namespace My
    ' The program's start: the launcher (or another configurator) writes postinfo beside the exe
    ' before it starts FANUCT.exe, so postinfo is read before frmPostConfig is created and its Load
    ' opens the source; frmPostConfig opens in MDIZenronex.
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            GetTemplates()
            Me.MainForm = Global.Zenronex.frmPostConfig
        End Sub
    End Class
End Namespace
