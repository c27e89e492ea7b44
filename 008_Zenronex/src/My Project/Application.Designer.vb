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

        ''' <summary>
        ''' Reads the three lines of postinfo in the program folder: the template marker
        ''' (NO_TEMPLATE or EXTERNAL_TEMPLATE), the source file and its drive, into Template,
        ''' Control and Direct.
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
