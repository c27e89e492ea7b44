Imports System.Reflection

''' <summary>
''' Answers the modal boxes a program shows while a test drives it. Each message box seen is
''' recorded ("title: text") and answered with the next of the given button captions (the last one
''' repeats). Any other modal form that opens is handed to OnForm, which may fill and close it.
''' The watcher ticks on the test's own thread, so it acts inside the program's modal loops.
''' </summary>
Public Class DialogWatcher
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public OnForm As Action(Of Form)
    Public OnMessage As Action(Of String)
    Private ReadOnly answers As String()
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers As String())
        Me.answers = If(answers.Length = 0, New String() {"OK"}, answers)
        For Each f As Form In Application.OpenForms
            seen.Add(f)
        Next
        timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                If Not f.Visible OrElse seen.Contains(f) Then Continue For
                seen.Add(f)
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Messages.Add(f.Text & ": " & CStr(text))
                If OnMessage IsNot Nothing Then OnMessage(Messages.Last())
                Dim answer = answers(Math.Min(Messages.Count - 1, answers.Length - 1))
                Dim buttons = CType(f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                Dim target = buttons.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.Text.Replace("&", "") = answer)
                If target IsNot Nothing Then target.PerformClick() Else f.Close()
            ElseIf f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f) AndAlso OnForm IsNot Nothing Then
                seen.Add(f)
                OnForm(f)
            End If
        Next
    End Sub

    ''' <summary>The last message seen, or Nothing.</summary>
    Public ReadOnly Property Last As String
        Get
            Return Messages.LastOrDefault()
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class

''' <summary>Fills the file dialogs a program shows; shared by the tests and BoxRunner.</summary>
Module FileDialogs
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
