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

        ''' <summary>
        ''' Reads postinfo from the program folder: the template mode (NO_TEMPLATE or
        ''' EXTERNAL_TEMPLATE), the source path and its drive, one a line, into Template, Control
        ''' and Direct.
        ''' </summary>
        Public Sub GetTemplates()
            Direct = Global.Microsoft.VisualBasic.Left(My.Application.Info.DirectoryPath, 2)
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
