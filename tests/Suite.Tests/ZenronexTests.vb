Imports System.IO

''' <summary>
''' 008 FANUCT: the multi-turret lathe configurator opened as the launcher hands it a source
''' (postinfo already read into Template and Control), the shipped template, its option tabs,
''' turret options, Sections tab, Save / both Save As paths and the Edit menu.
''' </summary>
Public Class ZenronexTests
    Private ReadOnly dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "fnt" & Guid.NewGuid().ToString("N"))).FullName
    Private Const TemplateName As String = "generic_2axis_zenronex-1line_canned_cycles"

    ''' <summary>Copies the shipped template (and its .LIB) into the temp folder as name.src.</summary>
    Private Sub CopyTemplate(name As String)
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(d.FullName, "data", "lathesourcetemplates"))
            d = d.Parent
        Loop
        Dim src = Path.Combine(d.FullName, "data", "lathesourcetemplates", TemplateName)
        File.WriteAllText(Path.Combine(dir, name & ".src"), File.ReadAllText(src & ".src").Replace(TemplateName & ".LIB", name & ".LIB"))
        File.Copy(src & ".LIB", Path.Combine(dir, name & ".LIB"), True)
    End Sub

    ''' <summary>Opens dir\name.src the way the start does once postinfo has been read.</summary>
    Private Function Open(name As String, Optional template As String = "NO_TEMPLATE") As Zenronex.frmPostConfig
        Zenronex.Module1.Template = template
        Zenronex.Module1.Control = dir & "\" & name & ".src"
        Zenronex.Module1.Path = ""
        Dim f As New Zenronex.frmPostConfig()
        ' The test folder has no univ.ini, so the recent-file list reports a file error.
        Using w As New DialogWatcher("OK")
            f.Show()
            Application.DoEvents()
        End Using
        Return f
    End Function

    Private Function Lines(name As String) As String()
        Return File.ReadAllLines(Path.Combine(dir, name))
    End Function

    <Fact>
    Public Sub StartLoadsTheShippedTemplateIntoTheMdiParent()
        CopyTemplate("tpl")
        Dim f = Open("tpl", "EXTERNAL_TEMPLATE")
        Assert.True(f.MdiParent Is Zenronex.My.MyProject.Forms.MDIZenronex)
        Assert.True(f.opt2Axis.Checked)
        Assert.Equal("tpl.LIB", f.txtLibrary.Text)
        Assert.Contains(Zenronex.Module1.SectionNumber, Function(s) s IsNot Nothing AndAlso s.Contains(":T:<N><M:30><EOL>"))
        Shut(f)
    End Sub

    ''' <summary>Closing the form (as the title-bar X does) asks to save; Cancel keeps it open.</summary>
    <Fact>
    Public Sub CloseAnsweredCancelKeepsTheFormOpen()
        CopyTemplate("post")
        Dim f = Open("post")
        CloseAnsweringCancel(f, f)
        Shut(f)
    End Sub

    ''' <summary>Save on a template asks for a name (SaveFileAs): the copy and its .LIB are written,
    ''' the copy names its own library, and it reopens with that library.</summary>
    <Fact>
    Public Sub TemplateSaveWritesACopyThatReopens()
        CopyTemplate("tpl")
        Dim f = Open("tpl", "EXTERNAL_TEMPLATE")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "copy.src"))
            f.mnuSave_Click(Nothing, EventArgs.Empty)
        End Using
        Assert.Equal("*FANUCT", Lines("copy.src")(0))
        Assert.Contains(":LIBRARY=.\copy.LIB", Lines("copy.src"))
        Assert.True(File.Exists(Path.Combine(dir, "copy.LIB")))
        Shut(f)
        Dim g = Open("copy")
        Assert.Equal("copy.LIB", g.txtLibrary.Text)
        Shut(g)
    End Sub

    ''' <summary>SaveFile with no path yet (a template closed with Yes) takes its own dialog's name
    ''' for the source and for the :LIBRARY= line.</summary>
    <Fact>
    Public Sub SaveWithoutPathUsesItsOwnDialogName()
        CopyTemplate("tpl")
        Dim f = Open("tpl", "EXTERNAL_TEMPLATE")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "named.src"))
            f.SaveFile()
        End Using
        Assert.Contains(":LIBRARY=.\named.LIB", Lines("named.src"))
        Assert.True(File.Exists(Path.Combine(dir, "named.LIB")))
        Shut(f)
    End Sub

    <Fact>
    Public Sub SaveAsMenuWritesSourceAndLibrary()
        CopyTemplate("post")
        Dim f = Open("post")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "other.src"))
            f.mnuSaveAs_Click(Nothing, EventArgs.Empty)
        End Using
        Assert.Contains(":LIBRARY=.\other.LIB", Lines("other.src"))
        Assert.True(File.Exists(Path.Combine(dir, "other.LIB")))
        Shut(f)
    End Sub

    ''' <summary>An option box adds its attribute to its operation; Save writes it and reopening
    ''' ticks the box again. Select ticks the whole turning group.</summary>
    <Fact>
    Public Sub OptionBoxesChangeWhatSaveWritesAndReopen()
        CopyTemplate("post")
        Dim f = Open("post")
        f.chkProfile(4).Checked = True
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Dim text = File.ReadAllText(Path.Combine(dir, "post.src"))
        Assert.Contains(":OPERID=LATHE_PROFILING" & vbCrLf & ":OPERLIST=coolant" & vbCrLf, text)
        Assert.DoesNotContain(":OPERID=LATHE_ROUGHING" & vbCrLf & ":OPERLIST=coolant", text)
        Shut(f)
        Dim g = Open("post")
        Assert.True(g.chkProfile(4).Checked)
        g.SSTab1.SelectedIndex = 3
        g.cmdSelect(1).PerformClick()
        Assert.True(g.chkRough(1).Checked AndAlso g.chkMisc(15).Checked)
        Shut(g)
    End Sub

    ''' <summary>Dual spindle: the sub-spindle operation section written on Save holds the lines of
    ''' its own ticked boxes, not those of the setup questions, and reopening ticks them again.</summary>
    <Fact>
    Public Sub SpindleOperationSectionFollowsItsOwnBoxes()
        CopyTemplate("post")
        Dim f = Open("post")
        f.chkTurnOperSetup.Checked = True
        f.chkDualSpindle.Checked = True
        f.SSTab1.SelectedIndex = 8
        f.chkSetupQuestionsAbsInc.Checked = True
        f.chkSpindleOpSpindleCode.Checked = True
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Dim text = File.ReadAllText(Path.Combine(dir, "post.src"))
        Dim start = text.IndexOf(":OPERID=LATHE_SPINDLE_OP")
        Dim op = text.Substring(start, text.IndexOf(":OPEREND", start) - start)
        Assert.Equal(":OPERID=LATHE_SPINDLE_OP" & vbCrLf & ":OPERLIST=spindle code" & vbCrLf, op)
        Shut(f)
        Dim g = Open("post")
        Assert.True(g.chkSpindleOpSpindleCode.Checked)
        Assert.False(g.chkSpindleOpWorkCoord.Checked)
        Assert.True(g.chkSetupQuestionsAbsInc.Checked)
        Shut(g)
    End Sub

    ''' <summary>Two turrets: Save writes LATHE4AX with the multi-turret library first, the file per
    ''' turret switch, and reopening reads the post library from the line after it.</summary>
    <Fact>
    Public Sub TurretOptionsWriteSystemAndMultiTurretLibrary()
        CopyTemplate("post")
        Dim f = Open("post")
        f.opt4Axis.Checked = True
        f.chkFilePerTurret.Checked = True
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Dim l = Lines("post.src")
        Assert.Equal(":SYSTEM=LATHE4AX", l(1))
        Dim libs = l.Where(Function(x) x.StartsWith(":LIBRARY=")).ToList()
        Assert.EndsWith("LATHE_MULTI_TURRET.LIB", libs(0))
        Assert.Equal(":LIBRARY=.\post.LIB", libs(1))
        Assert.Contains(":C: NOT_USING_MULTIPLE_FILES=NO", l)
        Assert.Contains(":C: TOTAL_NUMBER_OF_TURRETS=2", l)
        Shut(f)
        Dim g = Open("post")
        Assert.False(g.opt2Axis.Checked)
        Assert.Equal("post.LIB", g.txtLibrary.Text)
        Assert.Equal("LATHE_MULTI_TURRET.LIB", g.txtMultiTurretLib.Text)
        Shut(g)
    End Sub

    ''' <summary>A code button puts its code into the chosen section, Cut and Undo work on that
    ''' box, and Save writes the section.</summary>
    <Fact>
    Public Sub SectionsCodeButtonsAndEditMenu()
        CopyTemplate("post")
        Dim f = Open("post")
        f.SSTab1.SelectedIndex = 9
        f.optSection(2).Checked = True
        f.optSection(1).Checked = True
        f.lstSectionList.SelectedIndex = 0
        Dim before = f.c.Text
        Assert.Contains(":T:<N><G:28> U0 W0<EOL>", before)
        f.c.SelectionStart = f.c.Text.Length
        f.cmdCode(1).PerformClick()
        Assert.EndsWith(":T:", f.c.Text)
        f.c.SelectAll()
        f.mnuCut_Click(Nothing, EventArgs.Empty)
        Assert.Equal("", f.c.Text)
        f.mnuUndo_Click(Nothing, EventArgs.Empty)
        Assert.EndsWith(":T:", f.c.Text)
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Assert.Contains(":T:<N><G:SPEED_TYPE><S><M:SPINDLE_DIR><EOL>" & vbCrLf & ":T:", File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    ''' <summary>The template's five B-axis sections have no code: each Save writes them starred,
    ''' like every no-code section, with no active empty header and no None line, and three saves
    ''' keep the length.</summary>
    <Fact>
    Public Sub ThreeSavesKeepTheLengthAndStarTheNoCodeSections()
        CopyTemplate("post")
        Dim lengths As New List(Of Long)
        For i = 1 To 3
            Dim f = Open("post")
            f.mnuSave_Click(Nothing, EventArgs.Empty)
            Shut(f)
            lengths.Add(New FileInfo(Path.Combine(dir, "post.src")).Length)
        Next
        Assert.Equal({lengths(0), lengths(0), lengths(0)}, lengths)
        Dim l = Lines("post.src")
        Assert.DoesNotContain(l, Function(x) x.StartsWith("None"))
        For Each s In {"LINE_MOVE", "LINE_LEADIN_MOVE", "LINE_LEADOUT_MOVE", "ARC_MOVE", "RADIUS_MOVE"}
            Assert.Contains("*:SECTION=" & s & "_LATHE_BAXIS", l)
            Assert.DoesNotContain(":SECTION=" & s & "_LATHE_BAXIS", l)
        Next
    End Sub

    ''' <summary>Each lathe operation keeps its own extra lines: Save writes the cutoff section's
    ''' extra line under LATHE_CUTOFF, not the misc section's.</summary>
    <Fact>
    Public Sub CutoffKeepsItsOwnExtraLinesOnSave()
        CopyTemplate("post")
        Dim file = Path.Combine(dir, "post.src")
        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace(":OPERID=LATHE_MISC" & vbCrLf, ":OPERID=LATHE_MISC" & vbCrLf & ":OPERLIST=misc extra" & vbCrLf).Replace(":OPERID=LATHE_CUTOFF" & vbCrLf, ":OPERID=LATHE_CUTOFF" & vbCrLf & ":OPERLIST=cutoff extra" & vbCrLf))
        Dim f = Open("post")
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Dim text = IO.File.ReadAllText(file)
        Assert.Contains(":OPERID=LATHE_MISC" & vbCrLf & ":OPERLIST=misc extra" & vbCrLf & ":OPEREND", text)
        Assert.Contains(":OPERID=LATHE_CUTOFF" & vbCrLf & ":OPERLIST=cutoff extra" & vbCrLf & ":OPEREND", text)
        Shut(f)
    End Sub

    ''' <summary>The library version box writes a LIBRARY VERSION attribute with the typed version,
    ''' and reopening ticks the box and shows that version again.</summary>
    <Fact>
    Public Sub LibraryVersionIsSavedAndReopened()
        CopyTemplate("post")
        Dim f = Open("post")
        f.chkLibraryVersion.Checked = True
        f.txtLibraryVersion.Text = "5"
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Shut(f)
        Dim g = Open("post")
        Assert.True(g.chkLibraryVersion.Checked)
        Assert.Equal("5", g.txtLibraryVersion.Text)
        Shut(g)
    End Sub

    ''' <summary>A code button used on a fixed Misc section past row 15 (row 20, Add Rear Sync Code)
    ''' stores the code in that section, and Save writes it.</summary>
    <Fact>
    Public Sub CodeButtonOnALaterMiscSectionIsSaved()
        CopyTemplate("post")
        Dim f = Open("post")
        f.SSTab1.SelectedIndex = 9
        f.optSection(1).Checked = True
        f.optSection(2).Checked = True
        f.lstSectionList.SelectedIndex = 20
        f.cmdCode(1).PerformClick()
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Assert.Contains(":SECTION=ADD_REAR_SYNC_CODE" & vbCrLf & ":T:", File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    ''' <summary>The library's start section calls the program stop: Save and Save As keep that
    ''' call line in the library they write.</summary>
    <Fact>
    Public Sub SaveAndSaveAsKeepTheLibraryProgramStopCall()
        CopyTemplate("post")
        Dim call_ = ":C: CALL(CALC_POST_PROGRAM_STOP)"
        File.WriteAllText(Path.Combine(dir, "post.LIB"), String.Join(vbCrLf, {"*", ":SECTION=CALC_START_OPERATION", "*", "*   Start of an operation", ":C: SETON()", call_, ":C: SETOFF()", "*", ""}))
        Dim f = Open("post")
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Assert.Single(Lines("post.LIB").Where(Function(l) l = call_))
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "other.src"))
            f.mnuSaveAs_Click(Nothing, EventArgs.Empty)
        End Using
        Assert.Single(Lines("other.LIB").Where(Function(l) l = call_))
        Shut(f)
    End Sub

    ''' <summary>After a post with program stops, File > Open of a post without them clears both
    ''' stop boxes, so Save adds no stop to it.</summary>
    <Fact>
    Public Sub OpeningAPostWithoutStopsClearsTheStopBoxes()
        CopyTemplate("post")
        CopyTemplate("plain")
        Dim f = Open("post")
        f.chkOperCW(1).Checked = True
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "post.src"))
            f.OpenFile()
        End Using
        Assert.True(f.chkOperCW(1).Checked)
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "plain.src"))
            f.OpenFile()
        End Using
        Assert.False(f.chkOperCW(1).Checked OrElse f.chkOperCW(2).Checked)
        f.mnuSave_Click(Nothing, EventArgs.Empty)
        Assert.DoesNotContain(":OPERID=Post Program Stop", File.ReadAllText(Path.Combine(dir, "plain.src")))
        Shut(f)
    End Sub

    ''' <summary>Opening a *SIEMENST source hands it to SIEMENST.exe through postinfo.</summary>
    <Fact>
    Public Sub ASiemensSourceIsHandedToSiemens()
        Dim siemens = dir & "\siemens.src"
        File.WriteAllText(siemens, "*SIEMENST" & vbCrLf & ":SYSTEM=LATHE" & vbCrLf)
        Dim app = Path.Combine(dir, "app")
        HandOff(app, "FANUCT.exe", "SIEMENST.exe", siemens)
        Assert.Equal({"NO_TEMPLATE", siemens, "/t"}, File.ReadAllLines(Path.Combine(app, "postinfo")))
        Assert.True(File.Exists(Path.Combine(app, "started")))
    End Sub

    ''' <summary>Save As to a new name after the open source's library was deleted shows its one
    ''' error message and ends the save.</summary>
    <Fact>
    Public Sub SaveAsWithoutTheOldLibraryShowsOneMessage()
        CopyTemplate("post")
        Dim f = Open("post")
        File.Delete(Path.Combine(dir, "post.LIB"))
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "other.src"))
            f.mnuSaveAs_Click(Nothing, EventArgs.Empty)
            Assert.Single(w.Messages)
        End Using
        Shut(f)
    End Sub

    ''' <summary>Save in place after the source's library was deleted writes the source, then shows
    ''' its one error message and ends the save without making a new library.</summary>
    <Fact>
    Public Sub SaveWithoutTheLibraryShowsOneMessage()
        CopyTemplate("post")
        Dim f = Open("post")
        File.Delete(Path.Combine(dir, "post.LIB"))
        f.chkProfile(4).Checked = True
        Using w As New DialogWatcher("OK")
            f.mnuSave_Click(Nothing, EventArgs.Empty)
            Assert.Single(w.Messages)
        End Using
        Assert.Contains(":OPERID=LATHE_PROFILING" & vbCrLf & ":OPERLIST=coolant" & vbCrLf, File.ReadAllText(Path.Combine(dir, "post.src")))
        Assert.False(File.Exists(Path.Combine(dir, "post.LIB")))
        Shut(f)
    End Sub

    ''' <summary>A source whose last section runs to the end of the file without its closing "*":
    ''' that section loads its text, and a section read after it loads too.</summary>
    <Fact>
    Public Sub SectionEndingTheFileLoadsWithTheRest()
        CopyTemplate("post")
        Dim file = Path.Combine(dir, "post.src")
        Dim text = IO.File.ReadAllText(file)
        Dim body = ":T:%<EOL>" & vbCrLf & ":T:O<""%4LT"":program_number><EOL>" & vbCrLf & ":T:<N><G:ENGMET><G:40><G:99><EOL>" & vbCrLf
        Dim tape = ":SECTION=START_OF_TAPE" & vbCrLf & body
        Assert.Contains(tape & "*" & vbCrLf, text)
        ' This end of tape stops with M02, so its text can only come from this file.
        IO.File.WriteAllText(file, text.Replace(tape & "*" & vbCrLf, "").Replace(":T:<N><M:30><EOL>", ":T:<N><M:02><EOL>") & tape)
        Dim f = Open("post")
        f.SSTab1.SelectedIndex = 9
        f.optSection(1).Checked = True
        f.optSection(2).Checked = True
        f.lstSectionList.SelectedIndex = 0
        Assert.Equal(body, f.c.Text)
        f.lstSectionList.SelectedIndex = 13
        Assert.Contains(":T:<N><M:02><EOL>", f.c.Text)
        Shut(f)
    End Sub
End Class
