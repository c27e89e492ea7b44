Imports System.IO

''' <summary>
''' 004 Heidenm: the configurator opened as the launcher hands it a source (postinfo already read
''' into Template and Control), its option tabs, probe library, Sections tab, Save / Save As and the
''' Edit menu.
''' </summary>
Public Class VelvitraTests
    Private ReadOnly dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "hhm" & Guid.NewGuid().ToString("N"))).FullName

    Private Const Kin As String = "2 * axis" & vbCrLf & "1 * coord" & vbCrLf &
        "0.000000 * s" & vbCrLf & "0.000000 * s" & vbCrLf & "1.000000 * s" & vbCrLf &
        "1.000000 * a" & vbCrLf & "0.000000 * a" & vbCrLf & "0.000000 * a" & vbCrLf &
        "0.000000 * b" & vbCrLf & "1.000000 * b" & vbCrLf & "0.000000 * b" & vbCrLf &
        "HeadHead * Default Machine Simulation" & vbCrLf

    ''' <summary>Writes name.src (style line, library, optional .kin) and opens it as the launcher does.</summary>
    Private Function Open(style As String, Optional kinText As String = Nothing, Optional template As String = "NO_TEMPLATE", Optional name As String = "post", Optional extra As String = "") As Velvitra.frmPostConfig
        If style IsNot Nothing Then
            File.WriteAllText(Path.Combine(dir, name & ".src"), "*HHM" & vbCrLf & style & vbCrLf & ":SYSTEM=MILL" & vbCrLf & extra & ":LIBRARY=.\" & name & ".LIB" & vbCrLf)
            File.WriteAllText(Path.Combine(dir, name & ".LIB"), "* " & name & ".LIB" & vbCrLf)
        End If
        If kinText IsNot Nothing Then File.WriteAllText(Path.Combine(dir, name & ".kin"), kinText)
        Velvitra.Module1.Template = template
        Velvitra.Module1.Control = dir & "\" & name & ".src"
        Dim f As New Velvitra.frmPostConfig()
        ' The test host's folder has no univ.ini: LoadMenu reports each missing line.
        Using w As New DialogWatcher("OK")
            f.Show()
            Application.DoEvents()
        End Using
        Return f
    End Function

    ''' <summary>Writes two.src in the given style with its two.LIB; returns its path as Mono's dialog gives it.</summary>
    Private Function Second(style As String) As String
        File.WriteAllText(Path.Combine(dir, "two.src"), "*HHM" & vbCrLf & style & vbCrLf & ":LIBRARY=.\two.LIB" & vbCrLf)
        File.WriteAllText(Path.Combine(dir, "two.LIB"), "* two.LIB" & vbCrLf)
        Return Path.Combine(dir, "two.src")
    End Function

    ''' <summary>Shows the Sections tab with the first Tool section (Init Tool Change), its text cleared.</summary>
    Private Sub ToolSection(f As Velvitra.frmPostConfig)
        f.SSTab1.SelectedIndex = 9
        Application.DoEvents()
        f.optSection(1).Checked = True
        f.lstSectionList.SelectedIndex = 0
        f.txtWindow.Text = ""
    End Sub

    Private Function Lines(name As String) As String()
        Return File.ReadAllLines(Path.Combine(dir, name))
    End Function

    <Fact>
    Public Sub StartOpensTheHandedSourceAndItsKin()
        Dim f = Open("*ISO", Kin)
        Assert.Equal(dir & "\post.src", f.Text)
        Assert.True(f.MdiParent Is Velvitra.My.MyProject.Forms.MDIHeiden)
        Assert.Equal("post.LIB", f.txtLibrary.Text)
        Assert.Equal(1, Velvitra.Module1.KinFile)
        Assert.Equal("2 * axis", Velvitra.Module1.AxisType)
        Assert.Equal("HeadHead", Velvitra.Module1.MachineSimulator)
        Shut(f)
    End Sub

    ''' <summary>A 5-axis template goes through Save As; the copy keeps *ISO, gets its .LIB and .kin,
    ''' and saving it again in place still writes *ISO.</summary>
    <Fact>
    Public Sub TemplateSavedAsAndResavedStaysIso()
        Dim f = Open("*ISO", Kin, "EXTERNAL_TEMPLATE", extra:=":5AXIS_MILLING=TRUE" & vbCrLf)
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "copy.src"))
            f.mnuSave_Click(Nothing, EventArgs.Empty)
        End Using
        Assert.Equal("*ISO", Lines("copy.src")(1))
        Assert.True(File.Exists(Path.Combine(dir, "copy.LIB")))
        Assert.Equal("2 * axis", Lines("copy.kin")(0))
        Shut(f)
        Dim g = Open(Nothing, template:="NO_TEMPLATE", name:="copy")
        Assert.Equal("copy.LIB", g.txtLibrary.Text)
        g.mnuSave_Click(Nothing, EventArgs.Empty)
        Assert.Equal("*ISO", Lines("copy.src")(1))
        Shut(g)
    End Sub

    <Fact>
    Public Sub OptionTabsChangeWhatSaveWritesAndReopen()
        Dim f = Open("*CONVERSATIONAL")
        f.chkNumFormat(1).Checked = True
        f.txtMachineName.Text = "VF2"
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Dim text = File.ReadAllText(Path.Combine(dir, "post.src"))
        Assert.Equal("*CONVERSATIONAL", Lines("post.src")(1))
        Assert.Contains(":LEADING=TRUE" & vbCrLf, text)
        Assert.Contains(":ATTRDEFAULT=VF2" & vbCrLf, text)
        Shut(f)
        Dim g = Open(Nothing)
        Assert.True(g.chkNumFormat(1).Checked)
        Assert.Equal("VF2", g.txtMachineName.Text)
        Shut(g)
    End Sub

    ''' <summary>With probing on, the probe library is listed first; reopening passes over it.</summary>
    <Fact>
    Public Sub ProbeLibraryIsWrittenFirstAndPassedOverOnReopen()
        Dim f = Open("*ISO")
        f.chkProbe.Checked = True
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Dim libs = Lines("post.src").Where(Function(l) l.StartsWith(":LIBRARY=")).ToList()
        Assert.EndsWith("VELVITRA_PROBE.LIB", libs(0))
        Assert.Equal(":LIBRARY=.\post.LIB", libs(1))
        Assert.Contains(":ALLOW_PROBING=TRUE", Lines("post.src"))
        Shut(f)
        Dim g = Open(Nothing)
        Assert.Equal("post.LIB", g.txtLibrary.Text)
        Assert.True(g.chkProbe.Checked)
        Assert.True(g.optProbing.Enabled)
        Shut(g)
    End Sub

    <Fact>
    Public Sub SectionCodeButtonsFillTheSectionThatSaveWrites()
        Dim f = Open("*ISO")
        ToolSection(f)
        f.cmdCode(1).PerformClick()
        f.cmdCode(9).PerformClick()
        f.cmdCode(111).PerformClick()
        f.cmdCode(112).PerformClick()
        f.cmdCode(3).PerformClick()
        Const code = ":T:<G:00> B<""#3.3N"":ROTATE_ANGLE_Y> C<""#3.3N"":ROTATE_ANGLE_Z><EOL>"
        Assert.StartsWith(code, f.txtWindow.Text)
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Assert.Contains(code, Lines("post.src"))
        Shut(f)
    End Sub

    <Fact>
    Public Sub EditMenuCutPasteAndUndo()
        Dim f = Open("*ISO")
        f.txtWindow.Text = "ABC"
        f.txtWindow.SelectAll()
        f.mnuCut_Click(Nothing, EventArgs.Empty)
        Assert.Equal("", f.txtWindow.Text)
        f.mnuUndo_Click(Nothing, EventArgs.Empty)
        Assert.Equal("ABC", f.txtWindow.Text)
        f.txtWindow.Select(3, 0)
        f.mnuPaste_Click(Nothing, EventArgs.Empty)
        Assert.Equal("ABCABC", f.txtWindow.Text)
        Shut(f)
    End Sub

    <Fact>
    Public Sub FileOpenLoadsAnotherHhmSource()
        Dim f = Open("*ISO")
        Dim two = Second("*CONVERSATIONAL")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, two)
            f.OpenFile()
        End Using
        Assert.Equal(two.Replace("/", "\"), f.Text)
        Assert.Equal("two.LIB", f.txtLibrary.Text)
        Shut(f)
    End Sub

    ''' <summary>Misc. G Code (button 74) takes the style of the source: at the start and after File > Open.</summary>
    <Fact>
    Public Sub MiscGCodeFollowsTheSourceStyle()
        Dim f = Open("*ISO")
        ToolSection(f)
        f.txtCode.Text = "80"
        f.cmdCode(74).PerformClick()
        Assert.Equal("<G:80>", f.txtWindow.Text)
        Dim two = Second("*CONVERSATIONAL")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, two)
            f.OpenFile()
        End Using
        f.txtWindow.Text = ""
        f.cmdCode(74).PerformClick()
        Assert.Equal("<G:{80}>", f.txtWindow.Text)
        Shut(f)
    End Sub

    ''' <summary>File > Open puts the source on the recent-file list (univ.ini beside the program);
    ''' its entry opens that source again.</summary>
    <Fact>
    Public Sub RecentEntryAddedByFileOpenOpensTheSource()
        Dim ini = Path.Combine(Velvitra.My.MyProject.Application.Info.DirectoryPath, "univ.ini")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "data", "univ.ini"), ini, True)
        Try
            Dim f = Open("*ISO")
            Dim two = Second("*ISO")
            Using w As New DialogWatcher("OK")
                w.OnForm = Sub(d) Accept(d, two)
                f.OpenFile()
                Assert.Empty(w.Messages)
            End Using
            Shut(f)
            Dim g = Open("*ISO")
            Using w As New DialogWatcher("OK")
                g.mnuFileArray(0).PerformClick()
                Assert.Empty(w.Messages)
            End Using
            Assert.Equal(two.Replace("/", "\"), g.Text)
            Assert.Equal("two.LIB", g.txtLibrary.Text)
            Shut(g)
        Finally
            File.Delete(ini)
        End Try
    End Sub

    <Fact>
    Public Sub CopyWithNoSelectionKeepsTheClipboard()
        Dim f = Open("*ISO")
        Clipboard.SetText("kept")
        f.txtWindow.Text = "ABC"
        f.txtWindow.Select(1, 0)
        f.mnuCopy_Click(Nothing, EventArgs.Empty)
        Assert.Equal("kept", Clipboard.GetText())
        Shut(f)
    End Sub

    ''' <summary>Save of a template rewrites the A attribute from the tilt boxes into the new .LIB; the
    ''' pass for attribute B must read that new library, not the template's.</summary>
    <Fact>
    Public Sub TemplateSaveKeepsTheTiltAttributeInTheNewLibrary()
        Dim f = Open("*ISO", template:="EXTERNAL_TEMPLATE")
        File.WriteAllText(Path.Combine(dir, "post.LIB"), "* post.LIB" & vbCrLf & ":ATTRNAME=A" & vbCrLf &
            ":WORD_ADDRESS_BEF=|X" & vbCrLf & ":WORD_ADDRESS_AFT=|Y" & vbCrLf & ":ATTREND" & vbCrLf)
        f.txtTilt(1).Text = "A1"
        f.txtTilt(2).Text = "A2"
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "copy.src"))
            f.mnuSave_Click(Nothing, EventArgs.Empty)
        End Using
        Assert.Contains(":WORD_ADDRESS_BEF=|A1", Lines("copy.LIB"))
        Assert.Contains(":WORD_ADDRESS_AFT=|A2", Lines("copy.LIB"))
        Shut(f)
    End Sub

    ''' <summary>The high speed peck section is written under its one name and read back into its slot.</summary>
    <Fact>
    Public Sub HighSpeedPeckSectionIsSavedAndReopened()
        Dim f = Open("*ISO")
        f.SSTab1.SelectedIndex = 9
        Application.DoEvents()
        f.optSection(5).Checked = True
        f.lstSectionList.SelectedIndex = 5
        f.txtWindow.Text = ":T:<G:83><EOL>" & vbCrLf
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Assert.Contains(":SECTION=HIGH_SPEED_PECKING_CYCLE", Lines("post.src"))
        Shut(f)
        Dim g = Open(Nothing)
        g.SSTab1.SelectedIndex = 9
        Application.DoEvents()
        g.optSection(5).Checked = True
        g.lstSectionList.SelectedIndex = 5
        Assert.Equal(":T:<G:83><EOL>" & vbCrLf, g.txtWindow.Text)
        Shut(g)
    End Sub

    ''' <summary>A code button in a misc section of the program start group writes into that section only.</summary>
    <Fact>
    Public Sub CodeButtonInAMiscSectionLeavesTheNextOneAlone()
        Dim f = Open("*ISO", extra:=":SECTION=FOO" & vbCrLf & ":T:F1<EOL>" & vbCrLf & "*" & vbCrLf & ":SECTION=BAR" & vbCrLf & ":T:B1<EOL>" & vbCrLf & "*" & vbCrLf)
        f.SSTab1.SelectedIndex = 9
        Application.DoEvents()
        f.optSection(2).Checked = True
        Assert.Equal("FOO", f.lstSectionList.Items(6))
        f.lstSectionList.SelectedIndex = 6
        f.cmdCode(1).PerformClick()
        f.lstSectionList.SelectedIndex = 7
        Assert.Equal(":T:B1<EOL>" & vbCrLf, f.txtWindow.Text)
        Shut(f)
    End Sub

    ''' <summary>File > Open of a post without the program stop operation clears both stop boxes.</summary>
    <Fact>
    Public Sub OpeningAPostWithoutStopsClearsTheStopBoxes()
        Dim f = Open("*ISO", extra:="*" & vbCrLf & ":OPERID=Post Program Stop" & vbCrLf & ":OPERLIST=tape output" & vbCrLf & ":OPEREND" & vbCrLf)
        Assert.True(f.chkOperCW(1).Checked)
        Dim two = Second("*ISO")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, two)
            f.OpenFile()
        End Using
        Assert.False(f.chkOperCW(1).Checked)
        Assert.False(f.chkOperCW(2).Checked)
        Shut(f)
    End Sub

    ''' <summary>Save As to a new name when the library beside the opened source is gone: the save stops with
    ''' its one message instead of failing out of the menu.</summary>
    <Fact>
    Public Sub SaveAsWithoutTheSourceLibraryShowsTheSaveMessage()
        Dim f = Open("*ISO")
        File.Delete(Path.Combine(dir, "post.LIB"))
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "copy.src"))
            f.mnuSaveAs.PerformClick()
            Assert.Single(w.Messages)
            Assert.EndsWith(": " & f.Msg1, w.Last)
        End Using
        Assert.False(File.Exists(Path.Combine(dir, "copy.LIB")))
        Shut(f)
    End Sub
End Class
