Imports System.IO

''' <summary>
''' 010 FADALM: the configurator opened as the launcher hands it a source (postinfo already read
''' into Template and Control), its option tabs, the multi-axis dialog and Save / Save As.
''' </summary>
Public Class DalnenorTests
    Private ReadOnly dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "fad" & Guid.NewGuid().ToString("N"))).FullName
    Private Shared ReadOnly data As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "data")

    Private Const Kin As String = "2 * axis" & vbCrLf & "1 * coord" & vbCrLf &
        "0.000000 * s" & vbCrLf & "0.000000 * s" & vbCrLf & "1.000000 * s" & vbCrLf &
        "1.000000 * a" & vbCrLf & "0.000000 * a" & vbCrLf & "0.000000 * a" & vbCrLf &
        "0.000000 * b" & vbCrLf & "1.000000 * b" & vbCrLf & "0.000000 * b" & vbCrLf &
        "5.000000 * X" & vbCrLf & "6.000000 * Y" & vbCrLf & "7.000000 * Z" & vbCrLf &
        "-90.000000 * 1" & vbCrLf & "90.000000 * 1" & vbCrLf & "-45.000000 * 2" & vbCrLf & "45.000000 * 2" & vbCrLf &
        "HeadHead * Default Machine Simulation" & vbCrLf

    ''' <summary>Writes post.src (with extra lines after its library line, and a .kin when given) and
    ''' opens it as the launcher does.</summary>
    Private Function Open(first As String, Optional kinText As String = Nothing, Optional extra As String = "") As Dalnenor.frmPostConfig
        File.WriteAllText(Path.Combine(dir, "post.src"), first & vbCrLf & ":SYSTEM=MILL" & vbCrLf & ":LIBRARY=.\post.LIB" & vbCrLf & extra)
        File.WriteAllText(Path.Combine(dir, "post.LIB"), "* post.LIB" & vbCrLf)
        If kinText IsNot Nothing Then File.WriteAllText(Path.Combine(dir, "post.kin"), kinText)
        Return Start("post.src")
    End Function

    ''' <summary>Copies the shipped template and its .LIB and opens the copy as the launcher does.</summary>
    Private Function OpenTemplate() As Dalnenor.frmPostConfig
        For Each f In {"generic_3axis_dalnenor.src", "generic_3axis_dalnenor.LIB"}
            File.Copy(Path.Combine(data, "millsourcetemplates", f), Path.Combine(dir, f))
        Next
        Return Start("generic_3axis_dalnenor.src")
    End Function

    Private Function Start(name As String) As Dalnenor.frmPostConfig
        Dalnenor.Module1.Template = "NO_TEMPLATE"
        Dalnenor.Module1.Control = dir & "\" & name
        Dalnenor.Module1.MachineSimulator = ""
        Dim f As New Dalnenor.frmPostConfig()
        Using w As New DialogWatcher("OK") With {.OnForm = Sub(d) d.Close()}
            f.Show()
            Application.DoEvents()
        End Using
        Return f
    End Function

    ''' <summary>Copies data/name beside the program, where it reads it, and returns that path.</summary>
    Private Shared Function BesideProgram(name As String) As String
        Dim target = Path.Combine(Path.GetDirectoryName(GetType(Dalnenor.frmPostConfig).Assembly.Location), name)
        File.Copy(Path.Combine(data, name), target, True)
        Return target
    End Function

    ''' <summary>Opens a *FADALM source with its .kin and the multi-axis dialog (machsim.ini beside the
    ''' program), hands both to act and closes them.</summary>
    Private Sub WithMultiAxisDialog(act As Action(Of Dalnenor.frmPostConfig, Dalnenor.frmCAMWorksMultiAxis))
        Dim machsim = BesideProgram("machsim.ini")
        Dim f = Open("*FADALM", Kin)
        Dim d As New Dalnenor.frmCAMWorksMultiAxis()
        d.Show()
        Application.DoEvents()
        act(f, d)
        Shut(d)
        Shut(f)
        File.Delete(machsim)
    End Sub

    <Fact>
    Public Sub StartOpensTheHandedSourceAndItsKin()
        Dim f = Open("*FADALM", Kin)
        Assert.Equal(dir & "\post.src", f.Text)
        Assert.Equal("post.LIB", f.txtLibrary.Text)
        Assert.Equal("2 * axis", Dalnenor.Module1.AxisType)
        Assert.Equal("HeadHead", Dalnenor.Module1.MachineSimulator)
        Assert.Equal(1, Dalnenor.Module1.KinFile)
        Shut(f)
    End Sub

    <Fact>
    Public Sub LicenseBoxPutsTheLicenseAttributeIntoTheMachineCode()
        Dim f = Open("*FADALM")
        f.chkSysLicense.Checked = True
        Assert.Contains(":ATTRNAME=SYS LICENSE", f.txtMachCode.Text)
        Assert.Contains("SYSTEM|LICENSE|NUMBER", Dalnenor.Module1.Machine)
        Shut(f)
    End Sub

    <Fact>
    Public Sub MultiAxisDialogEditsGoIntoTheKinOnSave()
        WithMultiAxisDialog(Sub(f, d)
                                f.chk5AxisMultiaxis.Checked = True
                                Assert.Equal("-90.000000", d.txtFirstMin.Text)
                                d.txtBasePointX.Text = "12.500000"
                                d.txtSecondMax.Text = "30.000000"
                                d.cmdOK.PerformClick()
                                Assert.Equal("12.500000", Dalnenor.Module1.BasePointX)
                                Assert.Equal("30.000000", Dalnenor.Module1.SecondRotaryMax)
                                Using w As New DialogWatcher("OK")
                                    f.SaveFile()
                                End Using
                                Assert.Contains("12.500000 * Rotation Axis Base Point X", File.ReadAllText(Path.Combine(dir, "post.kin")))
                            End Sub)
    End Sub

    <Fact>
    Public Sub CodeButtonGoesIntoTheChosenSectionAndIsSaved()
        Dim f = Open("*FADALM")
        f.SSTab1.SelectedIndex = f.SSTab1.TabCount - 1
        f.optSection(1).Checked = True
        f.lstSectionList.SelectedIndex = 0
        f.cmdCodeClear.PerformClick()
        f.cmdCode(9).PerformClick()
        f.cmdCode(111).PerformClick()
        f.cmdCode(112).PerformClick()
        Const code = "<G:00> B<""#3.3N"":ROTATE_ANGLE_Y> C<""#3.3N"":ROTATE_ANGLE_Z>"
        Assert.Equal(code, f.txtWindow.Text)
        Using w As New DialogWatcher("OK")
            f.SaveFile()
        End Using
        Assert.Contains(code, File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    ''' <summary>A source holding the DEBUG section opens with Output Debug ticked and keeps the section on save.</summary>
    <Fact>
    Public Sub DebugSectionTicksOutputDebugAndIsSavedAgain()
        Dim f = Open("*FADALM", extra:="*" & vbCrLf & ":SECTION=DEBUG" & vbCrLf & ":T:<DEBUG><EOL>" & vbCrLf)
        Assert.True(f.chkDebug.Checked)
        Using w As New DialogWatcher("OK")
            f.SaveFile()
        End Using
        Assert.Contains(":SECTION=DEBUG" & vbCrLf & ":T:<DEBUG><EOL>" & vbCrLf, File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    ''' <summary>Saving in place when the library beside the source is gone gives one message and makes no new library.</summary>
    <Fact>
    Public Sub SaveWithTheLibraryGoneStopsAtOneMessage()
        Dim f = Open("*FADALM")
        File.Delete(Path.Combine(dir, "post.LIB"))
        Using w As New DialogWatcher("OK")
            f.SaveFile()
            Assert.Single(w.Messages)
        End Using
        Assert.False(File.Exists(Path.Combine(dir, "post.LIB")))
        Assert.StartsWith("*FADALM", File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    <Fact>
    Public Sub SaveAsWritesSourceLibraryAndKinThatReopen()
        Dim f = Open("*FADALM", Kin)
        f.chk5AxisMultiaxis.Checked = True
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "copy.src"))
            f.SaveFileAs()
        End Using
        Assert.StartsWith("*FADALM", File.ReadAllText(Path.Combine(dir, "copy.src")))
        Assert.True(File.Exists(Path.Combine(dir, "copy.LIB")))
        Assert.True(File.Exists(Path.Combine(dir, "copy.kin")))
        Shut(f)
        Dalnenor.Module1.Template = "NO_TEMPLATE"
        Dalnenor.Module1.Control = dir & "\copy.src"
        Dim g As New Dalnenor.frmPostConfig()
        Using w As New DialogWatcher("OK")
            g.Show()
            Application.DoEvents()
        End Using
        Assert.Equal("copy.LIB", g.txtLibrary.Text)
        Shut(g)
    End Sub

    ''' <summary>A new file's library name is taken from the Save dialog that was shown.</summary>
    <Fact>
    Public Sub SavingAnUnnamedPostUsesTheChosenName()
        Dim f = Open("*FADALM")
        Dalnenor.Module1.Path = ""
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "named.src"))
            f.SaveFile()
        End Using
        Assert.Contains(":LIBRARY=.\named.LIB", File.ReadAllText(Path.Combine(dir, "named.src")))
        Shut(f)
    End Sub

    ''' <summary>File > Open takes the dialog's `/` path; Save then names the opened source's own library.</summary>
    <Fact>
    Public Sub OpenThroughTheDialogThenSaveKeepsItsLibrary()
        ' Open adds the source to the recent-file list in univ.ini beside the program.
        Dim univ = BesideProgram("univ.ini")
        Dim f = Open("*FADALM")
        File.WriteAllText(Path.Combine(dir, "OTHER.src"), "*FADALM" & vbCrLf & ":SYSTEM=MILL" & vbCrLf & ":LIBRARY=.\OTHER.LIB" & vbCrLf)
        File.WriteAllText(Path.Combine(dir, "OTHER.LIB"), "* OTHER.LIB" & vbCrLf)
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "OTHER.src"))
            f.OpenFile()
            f.SaveFile()
            Assert.Empty(w.Messages)
        End Using
        Assert.Contains(":LIBRARY=.\OTHER.LIB" & vbCrLf, File.ReadAllText(Path.Combine(dir, "OTHER.src")))
        Shut(f)
        File.Delete(univ)
    End Sub

    <Fact>
    Public Sub CopyWithNothingSelectedKeepsTheClipboard()
        Dim f = Open("*FADALM")
        f.SSTab1.SelectedIndex = f.SSTab1.TabCount - 1
        Clipboard.SetText("kept")
        f.txtWindow.Focus()
        f.txtWindow.SelectionLength = 0
        Assert.True(f.mnuCopy.Enabled)
        f.mnuCopy.PerformClick()
        Assert.Equal("kept", Clipboard.GetText())
        Shut(f)
    End Sub

    ''' <summary>Save writes each ticked axis and world-coordinate line once, the old ones dropped, and no block for an unticked licence box.</summary>
    <Fact>
    Public Sub SaveWritesWhatTheAxisAndLicenseBoxesSay()
        Dim f = OpenTemplate()
        Assert.True(f.chkSysLicense.Checked)
        f.chk4AxisPreposition.Checked = True
        f.chkWorldCoordinates.Checked = True
        f.chkSysLicense.Checked = False
        f.chkLicenseExperationDate.Checked = False
        Using w As New DialogWatcher("OK")
            f.SaveFile()
            Assert.Empty(w.Messages)
        End Using
        Dim saved = File.ReadAllText(Path.Combine(dir, "generic_3axis_dalnenor.src"))
        Dim lines = saved.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal({":C: USING_4TH_AXIS=YES"}, lines.Where(Function(l) l.StartsWith(":C: USING_4TH_AXIS=")))
        Assert.Equal({":C: USING_WORLD_COORDINATES=YES"}, lines.Where(Function(l) l.StartsWith(":C: USING_WORLD_COORDINATES=")))
        Assert.DoesNotContain("SYS LICENSE", saved)
        Assert.DoesNotContain("SYS EXPIRATION DATE", saved)
        Shut(f)
    End Sub

    <Fact>
    Public Sub UnSelectAfterASaveLeavesNoOperationLines()
        Dim f = Open("*FADALM")
        ' The buttons sit on the Mill 2D (3) and Drilling (5) tabs and click only while shown.
        f.SSTab1.SelectedIndex = 3
        f.cmdSelect(1).PerformClick()
        f.SSTab1.SelectedIndex = 5
        f.cmdSelect(3).PerformClick()
        Using w As New DialogWatcher("OK")
            f.SaveFile()
            Assert.Contains(":OPERLIST=", File.ReadAllText(Path.Combine(dir, "post.src")))
            f.cmdUnSelect(3).PerformClick()
            f.SSTab1.SelectedIndex = 3
            f.cmdUnSelect(1).PerformClick()
            f.SaveFile()
        End Using
        Assert.DoesNotContain(":OPERLIST=", File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    ''' <summary>With long code gun drilling ticked, the gun drilling block is saved with its own extra lines, not fine boring's.</summary>
    <Fact>
    Public Sub GunDrillingBlockIsSavedWithItsOwnExtraLines()
        Dim f = Open("*FADALM", extra:=":ALLOW_GUN_DRILLING=TRUE" & vbCrLf &
                     "*-----------------------------------" & vbCrLf & ":OPERID=MILL_DRILLING" & vbCrLf & ":OPERSUB=FINE_BORING" & vbCrLf & ":OPERLIST=orient angle" & vbCrLf & ":OPEREND" & vbCrLf &
                     "*-----------------------------------" & vbCrLf & ":OPERID=MILL_DRILLING" & vbCrLf & ":OPERSUB=GUN_DRILLING" & vbCrLf & ":OPERLIST=abs inc" & vbCrLf & ":OPERLIST=peck depth" & vbCrLf & ":OPEREND" & vbCrLf)
        f.chkGunLongCode.Checked = True
        Using w As New DialogWatcher("OK")
            f.SaveFile()
        End Using
        Assert.Contains(":OPERSUB=GUN_DRILLING" & vbCrLf & ":OPERLIST=abs inc" & vbCrLf & ":OPERLIST=peck depth" & vbCrLf & ":OPEREND" & vbCrLf, File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    ''' <summary>A source handed on without a .kin gets the defaults and the machsim.ini simulators, which OK keeps.</summary>
    <Fact>
    Public Sub MultiAxisDialogWithoutKinShowsTheDefaults()
        Dim f = Open("*FADALM")
        Dim machsim = BesideProgram("machsim.ini")
        Dim d As New Dalnenor.frmCAMWorksMultiAxis()
        d.Show()
        Application.DoEvents()
        Assert.Equal("1.000000", d.txtZSpindleDirection.Text)
        Assert.Equal("-10000.000000", d.txtFirstMin.Text)
        Assert.Equal({"TableTable", "HeadHead", "HeadTable"}, d.cboMachSim.Items.Cast(Of String)())
        d.cmdOK.PerformClick()
        Assert.StartsWith("0 * XYZ", Dalnenor.Module1.CoordType)
        Assert.Equal("TableTable", Dalnenor.Module1.MachineSimulator)
        Shut(d)
        Shut(f)
        File.Delete(machsim)
    End Sub

    ''' <summary>The rows after the six fixed ones of the second section group are the post's own extra sections.</summary>
    <Fact>
    Public Sub ExtraSectionRowShowsItsTextAndKeepsACodeButton()
        Dim f = Open("*FADALM", extra:="*" & vbCrLf & ":SECTION=MY_EXTRA" & vbCrLf & "G04 P1" & vbCrLf & "*" & vbCrLf)
        f.SSTab1.SelectedIndex = f.SSTab1.TabCount - 1
        f.optSection(2).Checked = True
        Assert.Equal("MY_EXTRA", f.lstSectionList.Items(6))
        f.lstSectionList.SelectedIndex = 6
        Assert.Equal("G04 P1" & vbCrLf, f.txtWindow.Text)
        f.txtWindow.SelectionStart = f.txtWindow.Text.Length
        f.cmdCode(9).PerformClick()
        Using w As New DialogWatcher("OK")
            f.SaveFile()
        End Using
        Assert.Contains(":SECTION=MY_EXTRA" & vbCrLf & "G04 P1" & vbCrLf & "<G:00>", File.ReadAllText(Path.Combine(dir, "post.src")))
        Shut(f)
    End Sub

    ''' <summary>A post whose last section runs to the end of the file: it is read into its own slot
    ''' with its code, and a save writes it once, not also as a commented header or an extra section.</summary>
    <Theory>
    <InlineData("HIGH_SPEED_PECKING_CYCLE", "G83 Q1")>
    <InlineData("FASTLINE", "G01 X1")>
    Public Sub SectionEndingTheFileIsReadAndSavedOnce(name As String, code As String)
        Dim f = Open("*FADALM", extra:="*" & vbCrLf & ":SECTION=" & name & vbCrLf & code & vbCrLf)
        Using w As New DialogWatcher("OK")
            f.SaveFile()
        End Using
        Dim lines = File.ReadAllText(Path.Combine(dir, "post.src")).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(1, lines.Count(Function(l) l = ":SECTION=" & name))
        Assert.Equal(code, lines(Array.IndexOf(lines, ":SECTION=" & name) + 1))
        Assert.DoesNotContain("*:SECTION=" & name, lines)
        Shut(f)
    End Sub

    <Fact>
    Public Sub LibraryNameIsTakenWholeWhateverItsLength()
        File.WriteAllText(Path.Combine(dir, "post.src"), "*FADALM" & vbCrLf & ":SYSTEM=MILL" & vbCrLf & ":LIBRARY=.\millbase.LIB" & vbCrLf)
        File.WriteAllText(Path.Combine(dir, "millbase.LIB"), "* millbase.LIB" & vbCrLf)
        Dim f = Start("post.src")
        Assert.Equal("millbase.LIB", f.txtLibrary.Text)
        Shut(f)
    End Sub

    ''' <summary>A lone minus sign left in a direction or base point box becomes the box's default when focus leaves.</summary>
    <Fact>
    Public Sub MultiAxisBoxLeftWithALoneMinusGetsItsDefault()
        WithMultiAxisDialog(Sub(f, d)
                                Dim onLeave = GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                d.txtZSpindleDirection.Text = "-"
                                onLeave.Invoke(d.txtZSpindleDirection, {EventArgs.Empty})
                                Assert.Equal("1.000000", d.txtZSpindleDirection.Text)
                                d.txtBasePointY.Text = "-"
                                onLeave.Invoke(d.txtBasePointY, {EventArgs.Empty})
                                Assert.Equal("0.000000", d.txtBasePointY.Text)
                            End Sub)
    End Sub

    ''' <summary>An edit in the multi-axis dialog stays when another window and then the dialog are activated;
    ''' cancelling and showing it again refills it from the stored values.</summary>
    <Fact>
    Public Sub MultiAxisEditStaysWhenTheDialogIsActivatedAgain()
        WithMultiAxisDialog(Sub(f, d)
                                d.txtFirstMin.Text = "-30.000000"
                                ' No window manager runs under Xvfb, so the activation messages it would bring are sent
                                ' here: the dialog hands the activation to the main window and gets it back.
                                Dim wndProc = GetType(Form).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                Dim activate = Sub(w As Form, state As Integer) wndProc.Invoke(w, {Message.Create(w.Handle, &H6, New IntPtr(state), IntPtr.Zero)})
                                activate(d, 0)
                                activate(f, 1)
                                activate(f, 0)
                                activate(d, 1)
                                Assert.Equal("-30.000000", d.txtFirstMin.Text)
                                d.cmdCancel.PerformClick()
                                d.Show()
                                Application.DoEvents()
                                Assert.Equal("-90.000000", d.txtFirstMin.Text)
                            End Sub)
    End Sub

    ''' <summary>A univ.ini of only its first lines is reported once on opening, and a File > Open leaves it as it was.</summary>
    <Fact>
    Public Sub ShortUnivIniIsReportedOnceAndKeptByOpen()
        Dim univ = BesideProgram("univ.ini")
        Dim lines = File.ReadAllLines(univ).Take(4).ToArray()
        File.WriteAllLines(univ, lines)
        Try
            File.WriteAllText(Path.Combine(dir, "post.src"), "*FADALM" & vbCrLf & ":SYSTEM=MILL" & vbCrLf & ":LIBRARY=.\post.LIB" & vbCrLf)
            File.WriteAllText(Path.Combine(dir, "post.LIB"), "* post.LIB" & vbCrLf)
            Dalnenor.Module1.Template = "NO_TEMPLATE"
            Dalnenor.Module1.Control = dir & "\post.src"
            Dalnenor.Module1.MachineSimulator = ""
            Dim f As New Dalnenor.frmPostConfig()
            Using w As New DialogWatcher("OK")
                f.Show()
                Application.DoEvents()
                Assert.Single(w.Messages)
            End Using
            File.WriteAllText(Path.Combine(dir, "other.src"), "*FADALM" & vbCrLf & ":SYSTEM=MILL" & vbCrLf & ":LIBRARY=.\other.LIB" & vbCrLf)
            File.WriteAllText(Path.Combine(dir, "other.LIB"), "* other.LIB" & vbCrLf)
            Using w As New DialogWatcher("OK")
                w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "other.src"))
                f.OpenFile()
            End Using
            Assert.EndsWith("other.src", f.Text)
            Assert.Equal(lines, File.ReadAllLines(univ))
            Shut(f)
        Finally
            File.Delete(univ)
        End Try
    End Sub

    ''' <summary>A probing post opened again through File > Open saves its probing questions once.</summary>
    <Fact>
    Public Sub ProbingPostOpenedAgainSavesItsQuestionsOnce()
        Dim univ = BesideProgram("univ.ini")
        Dim f = Open("*FADALM", extra:="*-----------------------------------" & vbCrLf & ":OPERID=MILL_PROBING" & vbCrLf & ":OPERLIST=probe feed" & vbCrLf & ":OPEREND" & vbCrLf)
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(d) Accept(d, Path.Combine(dir, "post.src"))
            f.OpenFile()
            f.SaveFile()
        End Using
        Dim lines = File.ReadAllLines(Path.Combine(dir, "post.src"))
        Assert.Equal(1, lines.Count(Function(l) l = ":OPERLIST=probe feed"))
        Shut(f)
        File.Delete(univ)
    End Sub

    ''' <summary>Help opens the reader with the help file each time it is clicked.</summary>
    <Fact>
    Public Sub HelpOpensTheReaderWithTheHelpFileEachTime()
        Dim f = Open("*FADALM")
        Dalnenor.Module1.AdobePath = RecordingReader(dir)
        Dalnenor.Module1.MPSHelpPath = "help.pdf"
        f.mnuMPSEditor(2).Enabled = True
        f.mnuMPSEditor(2).PerformClick()
        f.mnuMPSEditor(2).PerformClick()
        Assert.Equal({"help.pdf", "help.pdf"}, RecordedCalls(dir, 2))
        Shut(f)
    End Sub

    ''' <summary>Closing the window and answering Cancel to the save question keeps it open.</summary>
    <Fact>
    Public Sub CancelToTheSaveQuestionOnClosingKeepsTheWindowOpen()
        Dim f = Open("*FADALM")
        CloseAnsweringCancel(f, f)
        Shut(f)
    End Sub
End Class
