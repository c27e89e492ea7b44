Imports System.IO
Imports CYDAREL

''' <summary>
''' The launcher's (post.exe) jobs through frmPostGenerater and frmMachineType as post.exe joins
''' them. The launcher reads and writes univ.ini beside its assembly (My.Application.Info), so each
''' test writes a fresh one there and removes it again; the test's own files go in a temp folder.
''' The paths that start a configurator end the program (End), so they are run out of process (HandOff).
''' </summary>
Public Class LauncherTests
    Implements IDisposable

    Private Shared ReadOnly Univ As String() = {"English", "Yes", "CTL", "Yes", "Default", "Yes", "None", "English",
        "Font Size          = 10", "Font Style         = 0", "Font               = MS Sans Serif",
        "Back Color         = 15", "Fore Color         = 0", "Yes", "File", "File", "File", "File"}
    Private ReadOnly AppDir As String = CYDAREL.My.MyProject.Application.Info.DirectoryPath
    ' No "." in the name: frmCompile refuses a folder path holding one.
    Private ReadOnly Temp As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Private ReadOnly Machine As frmMachineType

    Public Sub New()
        Directory.CreateDirectory(Temp)
        File.WriteAllLines(Path.Combine(AppDir, "univ.ini"), Univ)
        ' post.exe's main form: its Load reads univ.ini and shows frmMachineType and frmLogo.
        CYDAREL.My.MyProject.Forms.frmPostGenerater.Show()
        Application.DoEvents()
        Machine = CYDAREL.My.MyProject.Forms.frmMachineType
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CYDAREL.My.MyProject.Forms.frmPostGenerater.Close()
        For Each f In {"univ.ini", "editors.ini", "postinfo", "cydarel_compiler.ini", "loadfile.spc", "loadfile.err"}
            File.Delete(Path.Combine(AppDir, f))
        Next
        If Directory.Exists(Path.Combine(AppDir, "MillSourceTemplates")) Then Directory.Delete(Path.Combine(AppDir, "MillSourceTemplates"))
        Directory.Delete(Temp, True)
    End Sub

    Private Function Src(name As String, firstLine As String) As String
        Dim p = Path.Combine(Temp, name)
        File.WriteAllLines(p, {firstLine, ":SYSTEM=LATHE"})
        Return p
    End Function

    <Fact>
    Public Sub Start_ShowsMachineTypeInsideThePostGenerator()
        Assert.True(Machine.Visible)
        Assert.Same(CYDAREL.My.MyProject.Forms.frmPostGenerater, Machine.MdiParent)
        Assert.Equal("English", Module1.Preferences)
    End Sub

    ''' <summary>New -> machine type -> controller type -> controller -> OK: the key maps to its
    ''' template; with no template there the code's own "File Error" is shown and nothing starts.</summary>
    <Theory>
    <InlineData("Lathe", 3, 0, "SIEM810T", "\lathesourcetemplates\siemens810t.src")>
    <InlineData("Mill", 2, 0, "HH135", "\millsourcetemplates\hh135_2axis.src")>
    <InlineData("MillTurn", 0, 0, "GENERIC_SINGLE_TURRET_YAXIS_NOWORKCOORD_ZENRONEX", "\MillTurnSourceTemplates\generic_single_turret_yaxis_noworkcoord_zenronex.src")>
    Public Sub NewOk_MapsTheChosenKeyToItsTemplate_AndAMissingTemplateIsReported(machineType As String, controllerType As Integer, controller As Integer, key As String, template As String)
        Machine.mnuNew.PerformClick()
        If machineType = "Lathe" Then Machine.optTypeLathe.Checked = True
        If machineType = "Mill" Then Machine.optTypeMill.Checked = True
        If machineType = "MillTurn" Then Machine.optTypeMillTurn.Checked = True
        Machine.lstControllerType.SelectedIndex = controllerType
        Machine.lstController.SelectedIndex = controller
        Assert.Equal(key, Module1.Library)
        Assert.True(Machine.cmdOK.Enabled)

        Using w As New DialogWatcher("OK")
            Machine.cmdOK.PerformClick()
            Assert.Equal("Editor: File Error", w.Last)
        End Using
        Assert.Equal(AppDir & template, Module1.Library)
        Assert.False(File.Exists(Path.Combine(AppDir, "postinfo")))
    End Sub

    ''' <summary>Open refuses a source whose first line names no controller and offers the dialog
    ''' again; cancelling that leaves quietly.</summary>
    <Fact>
    Public Sub Open_ASourceWhoseFirstLineNamesNoController_IsRefused()
        Dim p = Src("other.src", "*     Universal Post")
        Dim shown = 0
        ' Mono shows the same dialog form again, which the watcher has then seen: this timer
        ' answers the second showing with Cancel (and a third, which comes only if Cancel reads the
        ' refused file again, with no file).
        Dim again As New Timer With {.Interval = 50}
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(f)
                           shown += 1
                           Accept(f, p)
                           AddHandler again.Tick, Sub()
                                                      If Not f.Visible Then Return
                                                      shown += 1
                                                      If shown > 2 Then Machine.dlgOpenOpen.FileName = ""
                                                      f.Close()
                                                  End Sub
                           again.Start()
                       End Sub
            Machine.mnuOpen.PerformClick()
            Assert.Equal(2, shown)
            Assert.Equal({"Error: " & Machine.Msg2}, w.Messages)
        End Using
        again.Dispose()
        Assert.Equal("File", File.ReadAllLines(Path.Combine(AppDir, "univ.ini"))(14))
    End Sub

    ''' <summary>The recent-files list: MenuUpdate puts a source at the top of the menu and of
    ''' univ.ini lines 15-18, LoadMenu reads it back, and a listed file that has gone is reported.</summary>
    <Fact>
    Public Sub RecentFiles_AreKeptInUnivIni_AndAVanishedOneIsReported()
        Dim p = Src("a.src", "*SIEMENST")
        Module1.Path = p
        Machine.MenuUpdate()
        Dim lines = File.ReadAllLines(Path.Combine(AppDir, "univ.ini"))
        Assert.Equal(18, lines.Length)
        Assert.Equal({p, "File", "File", "File"}, lines.Skip(14))
        Machine.mnuFileArray(0).Text = ""
        Machine.LoadMenu()
        Assert.Equal(p, Machine.mnuFileArray(0).Text)

        File.Delete(p)
        Using w As New DialogWatcher("OK")
            Machine.mnuFileArray(0).PerformClick()
            Assert.Equal("Editor: File Error", w.Last)
        End Using
    End Sub

    ''' <summary>A recent-file entry naming a Universal source shows the message once and then the
    ''' dialog; the source picked there is handed to its controller's exe through postinfo, and Cancel
    ''' there ends the open (run out of process, as the hand-off ends the program).</summary>
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub RecentFile_AUniversalSource_HandsOnTheSourcePickedInTheDialog(pick As Boolean)
        Dim universal = Src("universal.src", "*     Universal Post")
        Dim siemens = Src("siemens.src", "*SIEMENST")
        Dim entry = Replace(universal, "/", "\") ' as Open lists it in univ.ini
        Dim app = Path.Combine(Temp, "app")
        Directory.CreateDirectory(app)
        File.WriteAllLines(Path.Combine(app, "univ.ini"), Univ.Take(14).Concat({entry, "File", "File", "File"}))

        Assert.Equal("Error: " & Machine.Msg2, HandOff(app, "post.exe", "SIEMENST.exe", universal, entry, If(pick, siemens, "Cancel")))
        Assert.Equal(pick, File.Exists(Path.Combine(app, "started")))
        If pick Then Assert.Equal({"NO_TEMPLATE", Replace(siemens, "/", "\"), "\t"}, File.ReadAllLines(Path.Combine(app, "postinfo")))
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheSourceAndItsLibrary()
        Dim p = Src("b.src", "*SIEMENST")
        Dim libFile = Path.ChangeExtension(p, "LIB")
        File.WriteAllText(libFile, "*")
        ' frmDelete opens on the program's MillSourceTemplates folder.
        Directory.CreateDirectory(Path.Combine(AppDir, "MillSourceTemplates"))
        Machine.mnuDelete.PerformClick()
        Dim d = CYDAREL.My.MyProject.Forms.frmDelete
        d.dirList.Path = Temp
        d.filList.Path = Temp
        d.filList.SelectedIndex = d.filList.Items.IndexOf("b.src")
        Using w As New DialogWatcher("OK")
            d.cmdOK.PerformClick()
            Assert.StartsWith("Delete SRC File : Delete - ", w.Last)
        End Using
        Assert.False(File.Exists(p))
        Assert.False(File.Exists(libFile))
        d.Close() ' its file list looks at Temp, which goes with this test
    End Sub

    ''' <summary>Preferences reads univ.ini and editors.ini and saves both with every line kept:
    ''' 18 lines of univ.ini, which every reader needs.</summary>
    <Fact>
    Public Sub Preferences_SaveKeepsAllEighteenLinesOfUnivIni()
        File.WriteAllLines(Path.Combine(AppDir, "editors.ini"), {"* MPS Editor Version", "None", "* MPS Editor Path", "None", "* EDM Editor Version", "None", "* EDM Editor Path", "None"})
        Dim pref = CYDAREL.My.MyProject.Forms.frmPreferences
        Using w As New DialogWatcher("OK")
            Machine.mnuPreferences.PerformClick()
            pref.Activate()
            Application.DoEvents()
            pref.cmdSavePref.PerformClick()
        End Using
        Dim lines = File.ReadAllLines(Path.Combine(AppDir, "univ.ini"))
        Assert.Equal(18, lines.Length)
        Assert.Equal(AppDir & "\MasterLibraryFiles\master.atr", lines(4))
        Assert.Equal(Univ.Take(4), lines.Take(4))
        Assert.Equal(Univ.Skip(5), lines.Skip(5))
        Assert.Equal(8, File.ReadAllLines(Path.Combine(AppDir, "editors.ini")).Length)
    End Sub

    ''' <summary>Compile (frmCompile, shown modal) through its Compile button: a source that is not
    ''' there is reported and the browse button comes back; a source in a lower-case folder is
    ''' compiled, with the one result box, and its .kin copied to the compiled-post folder; closing
    ''' the dialog gives control back to the launcher.</summary>
    <Fact>
    Public Sub Compile_CompilesASourceInALowerCaseFolder_AndCopiesItsKin()
        Dim lines = Univ.ToArray()
        lines(2) = Path.Combine(Temp, "ctl") ' the compiled-post folder (CTL path) must exist
        Directory.CreateDirectory(lines(2))
        File.WriteAllLines(Path.Combine(AppDir, "univ.ini"), lines)
        File.WriteAllLines(Path.Combine(AppDir, "cydarel_compiler.ini"), {"* Quick Compiler files", "No File"})
        Directory.CreateDirectory(Path.Combine(AppDir, "MillSourceTemplates")) ' the folder it opens on
        Dim p = Src("cmpmill.src", "*FADALM")
        File.WriteAllText(Path.ChangeExtension(p, "kin"), "kin")
        Dim c = CYDAREL.My.MyProject.Forms.frmCompile
        Dim browse = False
        Using w As New DialogWatcher("OK")
            w.OnForm = Sub(f) f.BeginInvoke(Sub()
                                                c.lblDir.Text = Temp
                                                c.txtFileName.Text = "missing.src"
                                                c.cmdOK.PerformClick()
                                                browse = c.cmdDir.Visible
                                                c.txtFileName.Text = "cmpmill.src"
                                                c.cmdOK.PerformClick()
                                                c.cmdCancel.PerformClick()
                                            End Sub)
            Machine.mnuCompile.PerformClick()
            Assert.Equal(2, w.Messages.Count)
            Assert.Contains("File not found - " & Temp & "\missing.src", w.Messages(0))
        End Using
        Assert.True(browse)
        Assert.Equal(Temp & "\cmpmill.src", File.ReadAllLines(Path.Combine(AppDir, "loadfile.spc"))(0))
        Assert.Equal("kin", File.ReadAllText(Path.Combine(lines(2), "cmpmill.kin")))
        Assert.True(Machine.Enabled)
    End Sub

    ''' <summary>Open's library check (CheckSource, as Open runs it on the chosen source): a missing
    ''' library with no drive shows Wrong Path (frmPath); the right path typed there, of mixed case
    ''' (relative, as the check reads it), is written into the source and accepted at once, and the
    ''' launcher is usable again.</summary>
    <Fact>
    Public Sub Open_AMissingLibrary_AcceptsTheRightPathTypedInWrongPath()
        Dim libFile = Path.Combine(Temp, "Libs", "Mill.LIB")
        Directory.CreateDirectory(Path.GetDirectoryName(libFile))
        File.WriteAllText(libFile, "*")
        Dim typed = ":LIBRARY=" & New Uri(Environment.CurrentDirectory & "/").MakeRelativeUri(New Uri(libFile)).ToString()
        Dim p = Src("c.src", "*SIEMENST")
        File.AppendAllLines(p, {":LIBRARY=\Libs\Mill.LIB"})
        Module1.Path = Replace(p, "/", "\") ' as Open sets it from its dialog
        Dim wrongPath = CYDAREL.My.MyProject.Forms.frmPath
        Dim shown = 0
        ' Each showing is answered once it is up: the right path first, Cancel if it comes again.
        Dim answer As EventHandler = Sub()
                                         If Not wrongPath.Visible Then Return
                                         shown += 1
                                         wrongPath.BeginInvoke(Sub()
                                                                   wrongPath.txtRename.Text = typed
                                                                   If shown = 1 Then wrongPath.cmdRenameOK.PerformClick() Else wrongPath.cmdCancel.PerformClick()
                                                               End Sub)
                                     End Sub
        AddHandler wrongPath.VisibleChanged, answer
        Using w As New DialogWatcher("OK")
            Machine.CheckSource()
        End Using
        RemoveHandler wrongPath.VisibleChanged, answer
        Assert.Equal(1, shown)
        Assert.True(Machine.Enabled)
        Assert.Equal(0, Module1.BadPath)
        Assert.Equal(typed, File.ReadAllLines(p)(2))
    End Sub

    <Fact>
    Public Sub About_ShowsTheBuildDateOfPostExe()
        Dim exe = Path.Combine(AppDir, "post.exe")
        Machine.mnuAboutPost.PerformClick()
        Assert.Contains(File.GetLastWriteTime(exe).ToString("yyyy/MMdd"), CYDAREL.My.MyProject.Forms.frmAbout.lblBuild.Text)
    End Sub

    ''' <summary>Multaxis Simulator Help opens the reader with the help file each time it is clicked.</summary>
    <Fact>
    Public Sub HelpOpensTheReaderWithTheHelpFileEachTime()
        Module1.AdobePath = RecordingReader(Temp)
        Module1.MPSHelpPath = "help.pdf"
        Machine.mnuMPSHelp.Enabled = True
        Machine.mnuMPSHelp.PerformClick()
        Machine.mnuMPSHelp.PerformClick()
        Dim calls = RecordedCalls(Temp, 2)
        Module1.AdobePath = ""
        Module1.MPSHelpPath = ""
        Assert.Equal({"help.pdf", "help.pdf"}, calls)
    End Sub
End Class
