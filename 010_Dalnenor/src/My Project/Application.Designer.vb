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

        ''' <summary>
        ''' Reads the three lines of postinfo in the program folder: the template marker
        ''' (NO_TEMPLATE or EXTERNAL_TEMPLATE), the source file and its drive.
        ''' </summary>
        Public Sub GetTemplates()
            Direct = Microsoft.VisualBasic.Left(My.Application.Info.DirectoryPath, 2)
            On Error GoTo FileError
            FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Input)
            Template = LineInput(1)
            Control = LineInput(1)
            Direct = LineInput(1)
            FileClose(1)
            Exit Sub
FileError:
            MsgBox("File Error", MsgBoxStyle.Exclamation, "Editor")
            Resume Next
        End Sub
    End Class
End Namespace
