' Stand-in for Windows Notepad (notepad.exe): the programs start it to show a text file, such as
' the compiler's loadfile.err or an example program. Shows the file named on the command line.
Module Notepad
    Sub Main(ByVal Args As String())
        ' Shell parts the command line at spaces, so the parts make up the one file name again.
        Dim FileName As String = String.Join(" ", Args)
        Dim Window As New Form With {.Text = FileName & " - Notepad", .Width = 800, .Height = 600}
        Dim Box As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
            .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 10)}
        ' Like Notepad, a name that is no file is reported and the window opens empty.
        If IO.File.Exists(FileName) Then
            Box.Text = IO.File.ReadAllText(FileName).Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        ElseIf FileName <> "" Then
            MsgBox("Cannot find the " & FileName & " file.", MsgBoxStyle.Exclamation, "Notepad")
        End If
        Window.Controls.Add(Box)
        AddHandler Window.Shown, Sub() Box.Select(0, 0)
        Application.Run(Window)
    End Sub
End Module
