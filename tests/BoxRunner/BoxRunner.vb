''' <summary>
''' BOXRUNNER_PROGRAM=X.exe BOXRUNNER_ANSWERS=Yes,OK mono BoxRunner.exe ARGS: starts X.exe's own
''' entry point here with ARGS as the command line (element 0 is this runner, beside X.exe), answers
''' each message box with the next answer and prints it as one line "title: text".
''' BOXRUNNER_CLICK=text clicks the menu item of that text once a form shows it, and ends the run
''' when its handler returns. BOXRUNNER_FILE=path is typed into the first file dialog and accepted
''' (BOXRUNNER_FILE=Cancel cancels it); a file dialog shown after that is printed as
''' "title: shown again" and ends the run.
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
        Dim file = Environment.GetEnvironmentVariable("BOXRUNNER_FILE")
        Dim answered = False
        Dim again = Sub(f As Form)
                        Console.WriteLine(f.Text & ": shown again")
                        Console.Out.Flush()
                        Environment.Exit(1)
                    End Sub
        If file IsNot Nothing Then
            ' Mono shows the same dialog form again, which the watcher has then seen.
            watcher.OnForm = Sub(f)
                                 If answered Then again(f)
                                 answered = True
                                 AddHandler f.VisibleChanged, Sub() If f.Visible Then again(f)
                                 If file = "Cancel" Then
                                     Descendants(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Cancel").PerformClick()
                                 Else
                                     Accept(f, file)
                                 End If
                             End Sub
        End If
        Dim click = Environment.GetEnvironmentVariable("BOXRUNNER_CLICK")
        If click IsNot Nothing Then
            Dim clicker As New Timer With {.Interval = 50}
            AddHandler clicker.Tick, Sub()
                                         Dim item = Application.OpenForms.Cast(Of Form)().SelectMany(Function(f) f.Controls.OfType(Of MenuStrip)()).SelectMany(Function(m) MenuItems(m.Items)).FirstOrDefault(Function(i) i.Text = click)
                                         If item Is Nothing Then Return
                                         clicker.Stop()
                                         item.PerformClick()
                                         Environment.Exit(0)
                                     End Sub
            clicker.Start()
        End If
        Dim entry = program.EntryPoint
        entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, New Object() {Environment.GetCommandLineArgs().Skip(1).ToArray()}))
    End Sub

    Function MenuItems(items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem)().SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripMenuItem, MenuItems(CType(i, ToolStripMenuItem).DropDownItems), {})))
    End Function
End Module
