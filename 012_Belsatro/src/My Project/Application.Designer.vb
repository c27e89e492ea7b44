Namespace My
    ' The program's start: the launcher (or another configurator) writes postinfo before it starts
    ' BELSATRO.exe; frmPostConfig_Load reads it through GetTemplates and opens the source.
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Belsatro.frmPostConfig
        End Sub
    End Class
End Namespace
