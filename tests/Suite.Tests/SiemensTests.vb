Imports System.IO
Imports Siemens

''' <summary>
''' SIEMENST.exe (009) as the launcher starts it: postinfo names the source, the start reads it
''' and frmPostConfig loads it; the options are changed on the form and saved back. Each test works
''' on a copy of the shipped template (and its .LIB) in a fresh temp folder.
''' </summary>
Public Class SiemensTests
    Implements IDisposable

    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "siemens-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly source As String = work & "\siemens840d.src"
    Private ReadOnly appDir As String = Path.GetDirectoryName(GetType(frmPostConfig).Assembly.Location)
    Private ReadOnly forms As New List(Of frmPostConfig)

    Public Sub New()
        Directory.CreateDirectory(work)
        Dim templates = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "data", "lathesourcetemplates"))
        For Each f In {"siemens840d.src", "siemens840d.LIB"}
            File.Copy(Path.Combine(templates, f), Path.Combine(work, f))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing asks to save; Cancel keeps the program (here the test host) from ending.
        Using w As New DialogWatcher("Cancel")
            For Each f In forms
                f.Close()
            Next
            Global.Siemens.My.MyProject.Forms.MDISiemens.Close()
        End Using
        File.Delete(Path.Combine(appDir, "postinfo"))
        Directory.Delete(work, True)
    End Sub

    ''' <summary>Opens the source in a new editor the way the start does (Template and Control set).</summary>
    Private Function Open(src As String) As frmPostConfig
        Module1.Template = "NO_TEMPLATE"
        Module1.Control = src
        Dim f As New frmPostConfig()
        forms.Add(f)
        Using New DialogWatcher("OK")
            f.Show()
            Application.DoEvents()
        End Using
        Return f
    End Function

    ''' <summary>The lines between an operation's OPERID line and its OPEREND.</summary>
    Private Function OperLines(text As String, operId As String) As String()
        Return text.Split({vbCrLf}, StringSplitOptions.None).SkipWhile(Function(l) l <> ":OPERID=" & operId).Skip(1).TakeWhile(Function(l) l <> ":OPEREND").ToArray()
    End Function

    <Fact>
    Public Sub StartReadsPostinfoAndLoadsTheTemplate()
        File.WriteAllLines(Path.Combine(appDir, "postinfo"), {"EXTERNAL_TEMPLATE", source, "/t"})
        Call New Global.Siemens.My.MyApplication().GetTemplates()
        Assert.Equal("EXTERNAL_TEMPLATE", Module1.Template)

        Dim f As New frmPostConfig()
        forms.Add(f)
        Using New DialogWatcher("OK")
            f.Show()
            Application.DoEvents()
        End Using

        Assert.Equal(source, f.Text)
        Assert.Equal("SIEMENS 840D", f.txtController.Text)
        Assert.True(f.opt2Axis.Checked)
        Assert.Equal("siemens840d.LIB", f.txtLibrary.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheOptionsAndTheSourceReopensWithThem()
        Dim f = Open(source)
        f.chkDualSpindle.Checked = True
        f.opt4Axis.Checked = True
        f.SSTab1.SelectedIndex = 3
        f.cmdSelect(1).PerformClick()
        f.cmdUnSelect(1).PerformClick()
        f.mnuSave.PerformClick()

        Dim text = File.ReadAllText(source)
        Assert.StartsWith("*SIEMENST" & vbCrLf & ":SYSTEM=LATHE4AX" & vbCrLf, text)
        Assert.Contains(":DUAL_SPINDLE=TRUE" & vbCrLf, text)
        Assert.Empty(OperLines(text, "LATHE_PROFILING").Where(Function(l) l.StartsWith(":OPERLIST")))

        Dim g = Open(source)
        Assert.True(g.chkDualSpindle.Checked)
        Assert.True(g.opt4Axis.Checked)
        Assert.Equal(CheckState.Unchecked, g.chkProfile(1).CheckState)

        g.SSTab1.SelectedIndex = 3
        g.cmdSelect(1).PerformClick()
        g.mnuSave.PerformClick()
        Assert.Equal(16, OperLines(File.ReadAllText(source), "LATHE_PROFILING").Count(Function(l) l.StartsWith(":OPERLIST")))
    End Sub
End Class
