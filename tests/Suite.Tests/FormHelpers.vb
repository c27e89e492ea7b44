''' <summary>Helpers the configurator tests share to drive forms and their file dialogs.</summary>
Module FormHelpers
    ''' <summary>Closes a form without its save question (Cancel keeps the process alive).</summary>
    Sub Shut(f As Form)
        Using w As New DialogWatcher("Cancel")
            f.Dispose()
        End Using
    End Sub

    ''' <summary>Closes closing as its title-bar X does and answers the save question Cancel: the
    ''' question comes once and editor stays open.</summary>
    Sub CloseAnsweringCancel(closing As Form, editor As Form)
        Using w As New DialogWatcher("Cancel")
            closing.Close()
            Application.DoEvents()
            Assert.Single(w.Messages)
        End Using
        Assert.True(closing.Visible AndAlso editor.Visible AndAlso Not editor.IsDisposed)
    End Sub

    ''' <summary>
    ''' Starts program out of process through BoxRunner in the fresh folder app, with postinfo naming
    ''' source, and returns the message boxes it answered. The folder's target exe is a script that
    ''' records it was started (app\started). click and file, if given, are BoxRunner's menu item to
    ''' click and file to give the file dialog.
    ''' </summary>
    Function HandOff(app As String, program As String, target As String, source As String, Optional click As String = Nothing, Optional file As String = Nothing) As String
        IO.Directory.CreateDirectory(app)
        For Each f In {program, "Microsoft.VisualBasic.Compatibility.dll", "BoxRunner.exe"}
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, f), IO.Path.Combine(app, f))
        Next
        IO.File.WriteAllText(IO.Path.Combine(app, target), "#!/bin/sh" & vbLf & "touch ""$(dirname ""$0"")/started""" & vbLf)
        Process.Start("chmod", "+x """ & IO.Path.Combine(app, target) & """").WaitForExit()
        IO.File.WriteAllLines(IO.Path.Combine(app, "postinfo"), {"NO_TEMPLATE", source, "/t"})

        Dim psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(app, "BoxRunner.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = app}
        psi.EnvironmentVariables("BOXRUNNER_PROGRAM") = program
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        ' A home of its own: Mono's file dialog opens in the last folder that home's mwf_config names, which an earlier run may have removed.
        psi.EnvironmentVariables("HOME") = app
        If click IsNot Nothing Then psi.EnvironmentVariables("BOXRUNNER_CLICK") = click
        If file IsNot Nothing Then psi.EnvironmentVariables("BOXRUNNER_FILE") = file
        Using p = Process.Start(psi)
            Dim ended = p.WaitForExit(60000)
            If Not ended Then p.Kill()
            Assert.True(ended)
            For i = 1 To 50
                If IO.File.Exists(IO.Path.Combine(app, "started")) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Return p.StandardOutput.ReadToEnd().Trim()
        End Using
    End Function

    ''' <summary>Writes folder\reader.sh, a script that appends its arguments as a line to
    ''' folder\calls.txt, and returns its path.</summary>
    Function RecordingReader(folder As String) As String
        Dim reader = IO.Path.Combine(folder, "reader.sh")
        IO.File.WriteAllText(reader, "#!/bin/sh" & vbLf & "echo ""$@"" >> " & IO.Path.Combine(folder, "calls.txt") & vbLf)
        Process.Start("chmod", "+x " & reader).WaitForExit()
        Return reader
    End Function

    ''' <summary>Waits up to 10 s for folder\calls.txt to hold count lines and returns its lines.</summary>
    Function RecordedCalls(folder As String, count As Integer) As String()
        Dim calls = IO.Path.Combine(folder, "calls.txt")
        Dim waited = Stopwatch.StartNew()
        Do Until (IO.File.Exists(calls) AndAlso IO.File.ReadAllLines(calls).Length = count) OrElse waited.ElapsedMilliseconds > 10000
            Threading.Thread.Sleep(100)
        Loop
        Return IO.File.ReadAllLines(calls)
    End Function
End Module
