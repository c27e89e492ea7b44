Imports System.IO
Imports Belsatro

''' <summary>
''' BELSATRO.exe (012) as the launcher starts it: postinfo names the source, Load reads it and
''' opens it; the option tabs, the turn and mill section editors and the multiaxis tab change what
''' Save / Save As write (.src, .LIB, .kin), and the result reopens the same. Each test works on a
''' copy of the shipped template and its .LIB in a fresh temp folder.
''' </summary>
Public Class BelsatroTests
    Implements IDisposable

    Private Const Name As String = "generic_single_turret_yaxis_workcoord_zenronex"
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "belsatro-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly source As String = work & "\" & Name & ".src"
    Private ReadOnly appDir As String = Path.GetDirectoryName(GetType(frmPostConfig).Assembly.Location)
    Private ReadOnly forms As New List(Of frmPostConfig)

    Public Sub New()
        Directory.CreateDirectory(work)
        Dim templates = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "data", "MillTurnSourceTemplates"))
        For Each f In {Name & ".src", Name & ".LIB"}
            File.Copy(Path.Combine(templates, f), Path.Combine(work, f))
        Next
        ' Load reads the preferences and fonts from univ.ini beside the program.
        File.Copy(Path.Combine(templates, "..", "univ.ini"), Path.Combine(appDir, "univ.ini"), True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing asks to save and Cancel keeps the form open, so the forms are disposed; any
        ' question still shown is answered Cancel, which keeps the test host from ending.
        Using w As New DialogWatcher("Cancel")
            For Each f In forms
                f.Dispose()
            Next
        End Using
        File.Delete(Path.Combine(appDir, "postinfo"))
        File.Delete(Path.Combine(appDir, "univ.ini"))
        Directory.Delete(work, True)
    End Sub

    ''' <summary>Writes postinfo as the launcher does and shows a new form, whose Load reads it.</summary>
    Private Function Open(src As String, Optional template As String = "NO_TEMPLATE") As frmPostConfig
        File.WriteAllLines(Path.Combine(appDir, "postinfo"), {template, src, "/t"})
        Dim f As New frmPostConfig()
        forms.Add(f)
        Using New DialogWatcher("OK")
            f.Show()
            Application.DoEvents()
        End Using
        Return f
    End Function

    ''' <summary>Saves through Save As, answering the file dialog with the given path.</summary>
    Private Shared Sub SaveAs(f As frmPostConfig, file As String)
        Using w As New DialogWatcher("Yes")
            w.OnForm = Sub(d) Accept(d, file)
            f.mnsSaveAs.PerformClick()
        End Using
    End Sub

    ''' <summary>Picks a tab as a click on the strip does (the code acts on TabControl.Click).</summary>
    Private Shared Sub Pick(f As frmPostConfig, index As Integer)
        f.TabControl.SelectedIndex = index
        GetType(frmPostConfig).GetMethod("TabControl_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.TabControl, EventArgs.Empty})
    End Sub

    ''' <summary>A copy of the template in a folder of its own: a second source of the same name.</summary>
    Private Function Second() As String
        Dim dir = Path.Combine(work, "second")
        Directory.CreateDirectory(dir)
        For Each e In {".src", ".LIB"}
            File.Copy(Path.Combine(work, Name & e), Path.Combine(dir, Name & e))
        Next
        Return Path.Combine(dir, Name & ".src")
    End Function

    <Fact>
    Public Sub StartReadsPostinfoAndLoadsTheShippedTemplate()
        Dim f = Open(source, "EXTERNAL_TEMPLATE")
        Assert.Equal(source, f.Text)
        Assert.Equal("EXTERNAL_TEMPLATE", Module1.Template)
        Assert.True(f.opt2Axis.Checked)
        Assert.Equal("MORI SEIKI", f.txtMachineName.Text)
        Assert.Equal(16, f.TabControl.TabPages.Count)
        Assert.Same(f.MillSections, f.TabControl.TabPages(15))
    End Sub

    ''' <summary>Save As writes the .src with the turn and mill sections, copies the .LIB, writes the
    ''' .kin from the multiaxis tab, and the copy reopens with the same settings.</summary>
    <Fact>
    Public Sub SaveAsWritesSrcLibAndKinThatReopenTheSame()
        Dim f = Open(source, "EXTERNAL_TEMPLATE")
        f.txtMachineName.Text = "NT1000"
        f.chkMultiaxis.Checked = True
        f._optFiveAxisType_2.Checked = True
        f.txtBasePointX.Text = "1.5"
        SaveAs(f, Path.Combine(work, "copy.src"))
        Dim text = File.ReadAllText(Path.Combine(work, "copy.src"))
        Assert.StartsWith("*BELSATRO" & vbCrLf & ":SYSTEM=LATHE/MILL" & vbCrLf, text)
        Assert.DoesNotContain("Done", text)
        Assert.Contains(":SECTION=START_OF_TAPE" & vbCrLf & ":T:%<EOL>" & vbCrLf, text)
        Assert.Contains(":SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf & ":T:<N><G:28><U:0><W:0><EOL>" & vbCrLf, text)
        Assert.True(File.Exists(Path.Combine(work, "copy.LIB")))
        Dim kin = File.ReadAllLines(Path.Combine(work, "copy.kin"))
        Assert.StartsWith("1 * 5 Axis Type", kin(0))
        Assert.Contains("1.5 * Rotation Axis Base Point X  (Millimeters Only)", kin)
        ' Save then rewrites the copy, the source the title names.
        f.txtMachineName.Text = "NT2000"
        Using New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
        End Using
        Assert.DoesNotContain("NT2000", File.ReadAllText(source))

        Dim g = Open(work & "\copy.src")
        Assert.Equal("NT2000", g.txtMachineName.Text)
        Assert.True(g.opt2Axis.Checked)
        Assert.True(g.chkMultiaxis.Checked)
        Assert.Equal("1.5", g.txtBasePointX.Text)
    End Sub

    ''' <summary>Turn section editor: pick the category and entry, Clear (the turn text only), add
    ''' code, Save Section, Save.</summary>
    <Fact>
    Public Sub TurnSectionEditorChangesWhatSaveWrites()
        Dim f = Open(source)
        Pick(f, 15)
        f.optMillTool.Checked = True
        f.MillSectionList.SelectedIndex = 0
        Dim mill = f.txtMillSections.Text
        Pick(f, 14)
        f.optProgramStart.Checked = True
        f.lstSectionList.SelectedIndex = f.lstSectionList.Items.IndexOf("Start Of Tape")
        Assert.Equal(":SECTION=START_OF_TAPE", f.lblSection.Text)
        Assert.Equal(":T:%<EOL>" & vbCrLf & ":T:O<""%4LT"":program_number><EOL>" & vbCrLf, f.txtWindow.Text)
        f.cmdCodeClear.PerformClick()
        Assert.Equal("", f.txtWindow.Text)
        Assert.Equal(mill, f.txtMillSections.Text)
        For Each b In {f.cmdTemplateCommand, f.cmdSeqNumber, f.cmdG00ABC, f.cmdM03, f.cmdEOL}
            b.PerformClick()
        Next
        Assert.Equal(":T:<N><G:00><M:03><EOL>" & vbCrLf, f.txtWindow.Text)
        f.cmdSaveTurnSection.PerformClick()
        Using New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
        End Using
        Assert.Contains(":SECTION=START_OF_TAPE" & vbCrLf & ":T:<N><G:00><M:03><EOL>" & vbCrLf & "*", File.ReadAllText(source))
    End Sub

    <Fact>
    Public Sub MillSectionEditorChangesWhatSaveWrites()
        Dim f = Open(source)
        Pick(f, 15)
        f.optMillTool.Checked = True
        f.MillSectionList.SelectedIndex = 0
        Assert.Contains("<M:06>", f.txtMillSections.Text)
        f.cmdClearMillText.PerformClick()
        For Each b In {f.cmdTemplateCommandMill, f.cmdSeqNumberMill, f.cmdG00Mill, f.cmdM06Mill, f.cmdRotaryBMill, f.cmdRotaryCMill, f.cmdEOLMill}
            b.PerformClick()
        Next
        Const code = ":T:<N><G:00><M:06> B<""#3.3N"":ROTATE_ANGLE_Y> C<""#3.3N"":ROTATE_ANGLE_Z><EOL>"
        Assert.Equal(code & vbCrLf, f.txtMillSections.Text)
        f.cmdSaveMillSections.PerformClick()
        Using New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
        End Using
        Assert.Contains(":SECTION=INIT_TOOL_CHANGE_MILL" & vbCrLf & code & vbCrLf & "*", File.ReadAllText(source))
    End Sub

    ''' <summary>Select ticks a tab's operation boxes and Unselect clears them; Save writes the
    ''' ticked ones as OPERLIST lines and reopening ticks them again.</summary>
    <Fact>
    Public Sub OperationSelectAndUnselectDriveTheSavedOperLists()
        Dim f = Open(source)
        Pick(f, 9)
        f.cmdMillDrillTapSelect.PerformClick()
        Assert.True(f.chkDrillingCoolant.Checked)
        Using New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
        End Using
        Assert.Contains(":OPERSUB=DRILLING" & vbCrLf & ":OPERLIST=abs inc" & vbCrLf, File.ReadAllText(source))
        Dim g = Open(source)
        Assert.True(g.chkDrillingCoolant.Checked)
        Pick(g, 9)
        g.cmdMillDrillTapUnSelect.PerformClick()
        Assert.False(g.chkDrillingCoolant.Checked)
        Using New DialogWatcher("Yes")
            g.mnuSave.PerformClick()
        End Using
        Assert.Contains(":OPERSUB=DRILLING" & vbCrLf & ":OPEREND", File.ReadAllText(source))
    End Sub

    <Fact>
    Public Sub EditMenuCopyAndPasteOnTheTurnSectionText()
        Dim f = Open(source)
        Pick(f, 14)
        Assert.True(f.mnuPaste.Enabled)
        f.txtWindow.Text = "ABC"
        f.txtWindow.SelectAll()
        f.mnuCopy.PerformClick()
        f.txtWindow.Select(3, 0)
        f.mnuPaste.PerformClick()
        Assert.Equal("ABCABC", f.txtWindow.Text)
        f.mnuUndo.PerformClick()
        Assert.Equal("ABC", f.txtWindow.Text)
    End Sub

    <Fact>
    Public Sub HelpAboutAndPreferencesOpenTheSharedForms()
        Dim f = Open(source)
        f.mnuAbout.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) x.Name = "frmAbout")
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) d.Close()
            f.mnuPreferences.PerformClick()
        End Using
    End Sub

    ''' <summary>File > Open offers the dialog; the second source given there (a / path, as Mono's
    ''' dialog gives) is loaded, and Save rewrites that source, naming its own library.</summary>
    <Fact>
    Public Sub FileOpenLoadsASecondSourceGivenThroughTheDialog()
        Dim other = Second()
        Dim f = Open(source)
        f.txtMachineName.Text = "CHANGED"
        Using w As New DialogWatcher("No")
            w.OnForm = Sub(d) Accept(d, other)
            f.mnuOpen.PerformClick()
        End Using
        Assert.Equal(other.Replace("/", "\"), f.Text)
        Assert.Equal("MORI SEIKI", f.txtMachineName.Text)
        f.txtMachineName.Text = "NT1000"
        Using w As New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
            Assert.Single(w.Messages)
        End Using
        Assert.Contains(":ATTRDEFAULT=NT1000" & vbCrLf, File.ReadAllText(other))
        Assert.Contains(":LIBRARY=.\" & Name & ".LIB" & vbCrLf, File.ReadAllText(other))
        Assert.DoesNotContain("NT1000", File.ReadAllText(source))
    End Sub

    <Fact>
    Public Sub SavedMachineCompensationComesBackTicked()
        Dim f = Open(source)
        f.chkMillProfileMachineComp.Checked = True
        Using New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
        End Using
        Dim g = Open(source)
        Assert.True(g.chkMillProfileMachineComp.Checked)
        Assert.False(g.chkMillProfileAbsInc.Checked)
    End Sub

    ''' <summary>univ.ini lines 15-18 fill the recent-file entries; a click opens the entry's source.</summary>
    <Fact>
    Public Sub RecentEntryOpensItsSource()
        Dim other = Second().Replace("/", "\")
        Dim univ = File.ReadAllLines(Path.Combine(appDir, "univ.ini"))
        univ(14) = other
        File.WriteAllLines(Path.Combine(appDir, "univ.ini"), univ)
        Dim f = Open(source)
        f.txtMachineName.Text = "CHANGED"
        f.mnuFileArray1.PerformClick()
        Assert.Equal(other, f.Text)
        Assert.Equal("MORI SEIKI", f.txtMachineName.Text)
    End Sub

    <Fact>
    Public Sub CopyWithNoSelectionKeepsTheProgramAndTheClipboard()
        Dim f = Open(source)
        Pick(f, 14)
        Clipboard.SetText("KEEP")
        f.txtWindow.Text = "ABC"
        f.txtWindow.Select(1, 0)
        f.mnuCopy.PerformClick()
        f.mnuCut.PerformClick()
        Assert.Equal("KEEP", Clipboard.GetText())
        Assert.Equal("ABC", f.txtWindow.Text)
    End Sub

    ''' <summary>A kin file beside the source with a negative direction: the field shows all its digits.</summary>
    <Fact>
    Public Sub KinNegativeDirectionKeepsAllDigits()
        File.WriteAllLines(Path.Combine(work, Name & ".kin"), {"0 * 5 Axis Type", "0 * XYZ Coordinate Type", "-1.000000 * X Spindle Direction", "0.000000 * Y", "0.000000 * Z", "1.000000 * X", "0.000000 * Y", "0.000000 * Z", "0.000000 * X", "1.000000 * Y", "0.000000 * Z"})
        Dim f = Open(source)
        Assert.Equal("-1.000000", f.txtXSpindleDirection.Text)
    End Sub

    ''' <summary>A source whose library has a name of another length than its own: the library box shows that name.</summary>
    <Fact>
    Public Sub LibraryOfAnotherNameLengthIsShownWhole()
        Dim mt = work & "\mt.src"
        File.Copy(source, mt)
        Dim f = Open(mt)
        Assert.Equal(Name & ".LIB", f.txtLibrary.Text)
    End Sub

    ''' <summary>A source saved with the program stop, then one without it opened in the same window: the stop boxes come back clear.</summary>
    <Fact>
    Public Sub StopBoxesClearForASourceWithoutTheStop()
        Dim other = Second()
        Dim f = Open(source)
        f.chkProgramStop.Checked = True
        Using New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
        End Using
        Dim g = Open(source)
        Assert.True(g.chkProgramStop.Checked)
        Using w As New DialogWatcher("No")
            w.OnForm = Sub(d) Accept(d, other)
            g.mnuOpen.PerformClick()
        End Using
        Assert.Equal(other.Replace("/", "\"), g.Text)
        Assert.False(g.chkProgramStop.Checked)
        Assert.False(g.chkOptionalStop.Checked)
    End Sub

    ''' <summary>A source whose last section runs to the end of the file without its closing "*":
    ''' that section loads its text, and the sections read after it load too.</summary>
    <Fact>
    Public Sub SectionEndingTheFileLoadsWithTheRest()
        Dim text = File.ReadAllText(source)
        Dim tape = ":SECTION=START_OF_TAPE" & vbCrLf & ":T:%<EOL>" & vbCrLf & ":T:O<""%4LT"":program_number><EOL>" & vbCrLf
        Assert.Contains(tape & "*" & vbCrLf, text)
        File.WriteAllText(source, text.Replace(tape & "*" & vbCrLf, "") & tape)
        Dim f = Open(source)
        Pick(f, 14)
        f.optProgramStart.Checked = True
        f.lstSectionList.SelectedIndex = f.lstSectionList.Items.IndexOf("Start Of Tape")
        Assert.Equal(":T:%<EOL>" & vbCrLf & ":T:O<""%4LT"":program_number><EOL>" & vbCrLf, f.txtWindow.Text)
        Pick(f, 15)
        f.optMillTool.Checked = True
        f.MillSectionList.SelectedIndex = 0
        Assert.Contains("<M:06>", f.txtMillSections.Text)
    End Sub

    ''' <summary>Arc center 2 and resequencing per turret are saved as chosen, and the arc center
    ''' reopens as saved.</summary>
    <Fact>
    Public Sub ArcCenterAndTurretSequenceSaveAsChosen()
        Dim f = Open(source)
        f.opt4Axis.Checked = True
        f.optArcAbsIncStartCenter.Checked = True
        f.chkSeqPerTurret.Checked = True
        Using New DialogWatcher("Yes")
            f.mnuSave.PerformClick()
        End Using
        Dim text = File.ReadAllText(source)
        Assert.Contains(":C: AIC = 2" & vbCrLf, text)
        Assert.Contains(":C: SEQ_NUMBERS_PER_TURRET=YES" & vbCrLf, text)
        Assert.True(Open(source).optArcAbsIncStartCenter.Checked)
    End Sub

    ''' <summary>Save As to a new name when the source's library is gone: the save stops with its
    ''' message instead of failing out of the menu.</summary>
    <Fact>
    Public Sub SaveAsWithoutTheLibraryShowsTheSaveMessage()
        Dim f = Open(source)
        File.Delete(Path.Combine(work, Name & ".LIB"))
        Using w As New DialogWatcher("Yes")
            w.OnForm = Sub(d) Accept(d, Path.Combine(work, "copy.src"))
            f.mnsSaveAs.PerformClick()
            Assert.Single(w.Messages)
        End Using
    End Sub

    ''' <summary>A lone "-" left in a multiaxis number box takes the box's default on leaving it.</summary>
    <Fact>
    Public Sub LoneMinusInAMultiaxisBoxTakesTheDefault()
        Dim f = Open(source)
        f.txtBasePointX.Text = "-"
        GetType(frmPostConfig).GetMethod("txtBasePointX_Leave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.txtBasePointX, EventArgs.Empty})
        Assert.Equal("0.000000", f.txtBasePointX.Text)
    End Sub

    ''' <summary>Control type B shows its mill code buttons on the mill section page.</summary>
    <Fact>
    Public Sub ControlTypeBShowsItsMillCodeButtons()
        Dim f = Open(source)
        f.optB.Checked = True
        Pick(f, 15)
        Assert.True(f.cmdG92Mill.Visible)
        Assert.False(f.cmdG50Mill.Visible)
    End Sub

    ''' <summary>Closing the window (the title-bar X) asks to save; Cancel keeps it open.</summary>
    <Fact>
    Public Sub CancelOnTheCloseQuestionKeepsTheFormOpen()
        Dim f = Open(source)
        CloseAnsweringCancel(f, f)
    End Sub
End Class
