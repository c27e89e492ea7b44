''' <summary>
''' BOXRUNNER_PROGRAM=X.exe BOXRUNNER_ANSWERS=Yes,OK mono BoxRunner.exe ARGS: starts X.exe's own
''' entry point here with ARGS as the command line (element 0 is this runner, beside X.exe), answers
''' each message box with the next answer and prints it as one line "title: text".
''' </summary>
Module BoxRunner
    <STAThread>
    Sub Main()
        Dim program = Reflection.Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Environment.GetEnvironmentVariable("BOXRUNNER_PROGRAM")))
        Dim answers = (If(Environment.GetEnvironmentVariable("BOXRUNNER_ANSWERS"), "OK")).Split(","c)
        Dim watcher As New DialogWatcher(answers)
        watcher.OnMessage = Sub(m)
                                Console.WriteLine(m.Replace(vbCrLf, " ").Replace(vbLf, " "))
                                Console.Out.Flush()
                            End Sub
        Dim entry = program.EntryPoint
        entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, New Object() {Environment.GetCommandLineArgs().Skip(1).ToArray()}))
    End Sub
End Module
