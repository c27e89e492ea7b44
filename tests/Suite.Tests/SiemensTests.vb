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
        ' Closing asks to save and Cancel keeps the form open, so the forms are disposed; any
        ' question still shown is answered Cancel, which keeps the test host from ending.
        Using w As New DialogWatcher("Cancel")
            For Each f In forms
                f.Dispose()
            Next
            Global.Siemens.My.MyProject.Forms.MDISiemens.Dispose()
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
        Module1.GetTemplates()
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
        ' With macro calls the turret sign sections, holding the front turret's inverted sign, come first.
        f.optMacroCall(1).Checked = True
        f.chkSignX.CheckState = CheckState.Checked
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
        Assert.Equal(CheckState.Checked, g.chkSignX.CheckState)
        Assert.Equal(CheckState.Unchecked, g.chkProfile(1).CheckState)

        g.SSTab1.SelectedIndex = 3
        g.cmdSelect(1).PerformClick()
        g.mnuSave.PerformClick()
        Assert.Equal(16, OperLines(File.ReadAllText(source), "LATHE_PROFILING").Count(Function(l) l.StartsWith(":OPERLIST")))
    End Sub

    <Fact>
    Public Sub TwoSavesKeepOneLinePerGCode()
        Dim f = Open(source)
        f.mnuSave.PerformClick()
        f.mnuSave.PerformClick()
        Assert.Single(File.ReadAllLines(source), Function(l) l.StartsWith(":C: GC(G_RAPID)"))
    End Sub

    <Fact>
    Public Sub UnSelectAfterASaveLeavesNoQuestions()
        Dim f = Open(source)
        f.SSTab1.SelectedIndex = 3
        f.cmdSelect(1).PerformClick()
        f.mnuSave.PerformClick()
        f.cmdUnSelect(1).PerformClick()
        f.mnuSave.PerformClick()
        Assert.Empty(OperLines(File.ReadAllText(source), "LATHE_PROFILING").Where(Function(l) l.StartsWith(":OPERLIST")))
    End Sub

    <Fact>
    Public Sub CopyAndCutWithNoSelectionKeepTheClipboard()
        Dim f = Open(source)
        f.txtWindow.Text = "(TC)"
        f.txtWindow.SelectionLength = 0
        Clipboard.SetText("kept")
        f.mnuCopy_Click(Nothing, EventArgs.Empty)
        f.mnuCut_Click(Nothing, EventArgs.Empty)
        Assert.Equal("kept", Clipboard.GetText())
        Assert.Equal("(TC)", f.txtWindow.Text)
    End Sub

    <Fact>
    Public Sub SectionsTabEditsASectionAndTheCodeButtonsInsertCodes()
        Dim f = Open(source)
        f.SSTab1.SelectedIndex = 9
        f.optSection(2).Checked = True
        f.optSection(1).Checked = True
        f.lstSectionList.SelectedIndex = 0
        f.txtWindow.Text = "(TC)" & vbCrLf
        f.txtWindow.SelectionStart = f.txtWindow.TextLength
        For Each i In {1, 2, 9, 3}
            f.cmdCode(i).PerformClick()
        Next
        f.mnuSave.PerformClick()

        Assert.Contains(":SECTION=INIT_TOOL_CHANGE_LATHE" & vbCrLf & "(TC)" & vbCrLf & ":T:<N><G:00><EOL>" & vbCrLf, File.ReadAllText(source))
    End Sub

    <Fact>
    Public Sub SaveKeepsTheProgramStopCallOfTheLibrary()
        Dim libFile = work & "\siemens840d.LIB"
        File.WriteAllLines(libFile, {"* siemens840d.LIB", ":SECTION=CALC_START_OPERATION", ":C: A", ":C: B", ":C: CALL(CALC_POST_PROGRAM_STOP)", ":C: C"})
        Dim f = Open(source)
        f.mnuSave.PerformClick()
        Assert.Single(File.ReadAllLines(libFile), Function(l) l = ":C: CALL(CALC_POST_PROGRAM_STOP)")
    End Sub

    <Fact>
    Public Sub ATypedProgramNumberIsKeptWhenItsBoxGetsFocus()
        Dim f = Open(source)
        f.chkSetupProNum.CheckState = CheckState.Checked
        f.txtSetupProDefault.Text = "100"
        GetType(Control).GetMethod("OnEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.chkSetupProNum, {EventArgs.Empty})
        f.mnuSave.PerformClick()
        Assert.Contains(":ATTRLIST=program number" & vbCrLf & ":ATTRLISTDEF=100" & vbCrLf, File.ReadAllText(source))
    End Sub

    <Fact>
    Public Sub ASourceNamedUnlikeItsLibraryShowsTheLibraryName()
        Dim other = work & "\t.src"
        File.Copy(source, other)
        Dim f = Open(other)
        Assert.Equal("siemens840d.LIB", f.txtLibrary.Text)
    End Sub

    <Fact>
    Public Sub SavingASourceNamedUnlikeItsLibraryAddsTheStopCallToThatLibrary()
        Dim libFile = work & "\siemens840d.LIB"
        File.WriteAllLines(libFile, {"* siemens840d.LIB", ":SECTION=CALC_START_OPERATION", ":C: A", ":C: B", ":C: C", ":C: D"})
        Dim other = work & "\t.src"
        File.Copy(source, other)
        Dim f = Open(other)
        Using New DialogWatcher("OK")
            f.mnuSave.PerformClick()
        End Using
        Assert.Contains(":C: CALL(CALC_POST_PROGRAM_STOP)", File.ReadAllLines(libFile))
    End Sub

    <Fact>
    Public Sub ASourceWithoutStopsOpenedAfterTickingAStopShowsNoStops()
        Dim other = work & "\b\siemens840d.src"
        Directory.CreateDirectory(work & "\b")
        File.Copy(source, other)
        File.Copy(work & "\siemens840d.LIB", work & "\b\siemens840d.LIB")
        Dim f = Open(source)
        f.chkOperCW(1).CheckState = CheckState.Checked
        ' A recent-file entry opens the other source in the same editor.
        Module1.Path = other
        Module1.OldSource = other
        Using New DialogWatcher("OK")
            f.QuickFileOpen()
        End Using
        Assert.Equal(CheckState.Unchecked, f.chkOperCW(1).CheckState)
        f.mnuSave.PerformClick()
        Assert.DoesNotContain(":OPERID=Post Program Stop", File.ReadAllText(other))
    End Sub

    ''' <summary>
    ''' A source whose first line names another controller is handed to that controller's exe through
    ''' postinfo, and the program ends.
    ''' </summary>
    <Fact>
    Public Sub ASourceOfAnotherControllerIsHandedToItsExe()
        Dim app = Path.Combine(work, "app")
        Dim fanuc = work & "\fanuc.SRC"
        File.WriteAllText(fanuc, "*FANUCT" & vbCrLf & ":SYSTEM=LATHE" & vbCrLf)
        Assert.Equal("", HandOff(app, "SIEMENST.exe", "FANUCT.exe", fanuc))
        Assert.Equal({"NO_TEMPLATE", fanuc, "/t"}, File.ReadAllLines(Path.Combine(app, "postinfo")))
        Assert.True(File.Exists(Path.Combine(app, "started")))
    End Sub

    ''' <summary>Save As to a new name when the source's library is gone: the save stops with its one message.</summary>
    <Fact>
    Public Sub SaveAsWithoutTheLibraryShowsTheSaveMessage()
        Dim f = Open(source)
        File.Delete(work & "\siemens840d.LIB")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(work, "copy.src"))
            f.mnuSaveAs.PerformClick()
            Assert.Single(w.Messages)
        End Using
    End Sub

    ''' <summary>A last section running to the end of the file without its "*": it loads, and the sections read after it load too.</summary>
    <Fact>
    Public Sub SectionEndingTheFileLoadsWithTheRest()
        Dim text = File.ReadAllText(source)
        Dim tape = "*:SECTION=START_OF_TAPE" & vbCrLf & "*" & vbCrLf
        Dim tool = "*:SECTION=INIT_TOOL_CHANGE_LATHE" & vbCrLf
        Assert.Contains(tape, text)
        Assert.Contains(tool, text)
        ' Start of tape moves to the end without its "*"; the tool change, read after it, gets a body.
        text = text.Replace(tape, "").Replace(tool, ":SECTION=INIT_TOOL_CHANGE_LATHE" & vbCrLf & ":T:<N><M:06><EOL>" & vbCrLf)
        File.WriteAllText(source, text & ":SECTION=START_OF_TAPE" & vbCrLf & ":T:%<EOL>" & vbCrLf)
        ' With univ.ini beside the program, the open has no box of its own to show.
        Dim univ = Path.Combine(appDir, "univ.ini")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "data", "univ.ini"), univ, True)
        Module1.Template = "NO_TEMPLATE"
        Module1.Control = source
        Dim f As New frmPostConfig()
        forms.Add(f)
        Try
            Using w As New DialogWatcher("OK")
                f.Show()
                Application.DoEvents()
                Assert.Empty(w.Messages)
            End Using
        Finally
            File.Delete(univ)
        End Try
        f.SSTab1.SelectedIndex = 9
        f.optSection(2).Checked = True
        f.lstSectionList.SelectedIndex = 0
        Assert.Equal(":T:%<EOL>" & vbCrLf, f.txtWindow.Text)
        f.optSection(1).Checked = True
        f.lstSectionList.SelectedIndex = 0
        Assert.Equal(":T:<N><M:06><EOL>" & vbCrLf, f.txtWindow.Text)
    End Sub

    ''' <summary>Closing the window (the title-bar X of MDISiemens, the editor's frame) asks to save;
    ''' Cancel keeps the editor open.</summary>
    <Fact>
    Public Sub CancelOnTheCloseQuestionKeepsTheEditorOpen()
        Dim f = Open(source)
        CloseAnsweringCancel(f.MdiParent, f)
    End Sub
End Class
