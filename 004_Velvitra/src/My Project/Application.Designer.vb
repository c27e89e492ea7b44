Namespace My
    ' The program's start: the launcher (or another configurator) writes postinfo before it starts
    ' Heidenm.exe, so postinfo is read before frmPostConfig is created and its Load opens the source.
    Partial Friend Class MyApplication
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            GetTemplates()
            Me.MainForm = Global.Velvitra.frmPostConfig
        End Sub
    End Class
End Namespace
