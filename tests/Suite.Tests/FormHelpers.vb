''' <summary>Helpers the configurator tests share to drive forms and their file dialogs.</summary>
Module FormHelpers
    ''' <summary>Closes a form without its save question (Cancel keeps the process alive).</summary>
    Sub Shut(f As Form)
        Using w As New DialogWatcher("Cancel")
            f.Dispose()
        End Using
    End Sub

    ''' <summary>Fills a file dialog's name box with the given path and accepts it.</summary>
    Sub Accept(form As Form, file As String)
        Dim all = Descendants(form)
        all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save").PerformClick()
    End Sub

    Function Descendants(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each k As Control In c.Controls
            l.Add(k)
            l.AddRange(Descendants(k))
        Next
        Return l
    End Function
End Module
