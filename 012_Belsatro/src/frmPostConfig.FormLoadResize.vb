' Sets up the post configuration form when it loads and keeps its tab strip sized to the window.
' Load shows a splash screen, fills the numeric-format combo boxes, disables the edit commands,
' runs the registry, section and template setup routines, then reads display preferences from
' univ.ini beside the executable. AllSectionsActual flattens the turning and milling section
' arrays into the single AllSectionActual array at fixed offsets, and Load calls it after
' TurnSectionArrays and MillSectionArrays.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtMaxArcRadius As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxArcRadius As System.Windows.Forms.Label
    Friend WithEvents cboMultiaxis As System.Windows.Forms.ComboBox
    Friend WithEvents cboBaxis As System.Windows.Forms.ComboBox
    Friend WithEvents cboMillFace As System.Windows.Forms.ComboBox
    Friend WithEvents lblMillFace As System.Windows.Forms.Label
    Friend WithEvents lblMillOD As System.Windows.Forms.Label
    Friend WithEvents cboMillOD As System.Windows.Forms.ComboBox
    Friend WithEvents lblTurning As System.Windows.Forms.Label
    Friend WithEvents cboTurning As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblBaxis As System.Windows.Forms.Label
    Friend WithEvents fraXSign As System.Windows.Forms.GroupBox
    Friend WithEvents fraMultiTurret As System.Windows.Forms.GroupBox
    Friend WithEvents dlgSaveAsSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkMultiaxis As System.Windows.Forms.CheckBox
    Public WithEvents optProbing As System.Windows.Forms.RadioButton
    Public WithEvents chkProbing As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Dummy receives the ini lines that Load skips, and PostName is set from Module1.Control only
    ''' for the no-template and external-template cases.
    ''' </summary>
    Dim Thread, PostName, Dummy As String
    Dim FirstLoad As Integer

    Private Sub frmPostConfig_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
    Private Sub frmPostConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim j As Object
        FirstLoad = 1
        ' The splash stays up for about three seconds, and DoEvents after each one-second sleep
        ' lets it repaint while the thread is blocked.
        MillTurnSplashScreen.Show()
        For i = 1 To 3
            System.Threading.Thread.Sleep(1000)
            Application.DoEvents()
        Next
        MillTurnSplashScreen.Hide()
        GetTemplates()
        ' The four format combo boxes are filled with the values 0–5, 0–6, 0–9 and 0–4.
        For j = 0 To 5
            cboMetric.Items.Add(j)
        Next
        For j = 0 To 6
            cboLeftPlaces.Items.Add(j)
        Next
        For j = 0 To 9
            cboRightPlaces.Items.Add(j)
        Next
        For j = 0 To 4
            cboIntLeftPlaces.Items.Add(j)
        Next
        ' Clipboard and undo commands start disabled in both the menu and the toolbar.
        mnuUndo.Enabled = False
        mnuCut.Enabled = False
        mnuCopy.Enabled = False
        mnuPaste.Enabled = False
        Cut.Enabled = False
        Copy.Enabled = False
        Paste.Enabled = False
        Undo.Enabled = False
        RegistryQuery()
        EDMRegistryQuery()
        TurnSectionArrays()
        MillSectionArrays()
        AllSectionsActual()
        LoadTurnModal()
        LoadTurnNonModal()
        TypeArray()
        ' Both undo histories hold 21 slots, 0 to 20, and are blanked before use.
        For i = 0 To 20
            UndoList(i) = ""
        Next
        For i = 0 To 20
            UndoMillList(i) = ""
        Next
        Dim Datafile As String = ""
        Controller = "BELSATRO"
        SaveTemplate = Template
        ' The no-template and external-template cases both take the window title, PostName and
        ' OldSource from Module1.Control and then open that source. Any other Template value skips
        ' both blocks.
        If Template = "NO_TEMPLATE" Then
            Me.Text = Module1.Control
            PostName = Module1.Control
            OldSource = Module1.Control
            OpenSource()
        End If
        If Template = "EXTERNAL_TEMPLATE" Then
            Me.Text = Module1.Control
            PostName = Module1.Control
            OldSource = Module1.Control
            OpenSource()
        End If
        LoadMenu()

        Datafile = My.Application.Info.DirectoryPath & "\univ.ini"
        ' Any error from here on, such as a missing univ.ini or a file with too few lines, jumps
        ' to L0. That handler closes channel 1 and falls back to English without loading or
        ' applying fonts.
        On Error GoTo L0
        FileOpen(1, Datafile, OpenMode.Input)
        Preferences = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Product = Dummy
        Dummy = LineInput(1)
        SFontSize = LineInput(1)
        SFontStyle = LineInput(1)
        SFont = LineInput(1)
        SBack = LineInput(1)
        SFore = LineInput(1)
        FileClose(1)
        LoadFonts()
        ApplyFonts()
        Datafile = ""
        Exit Sub
L0:
        FileClose(1)
        ' This overrides any preference already read before the failure.
        Preferences = "English"
        Datafile = ""
    End Sub
    Private Sub frmPostConfig_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Tabs get a fixed width of one seventeenth of the control and a height of 20, so an
        ' 850-pixel-wide form gives 50-pixel tabs. The division result is converted to an integer
        ' implicitly because Option Strict is off.
        TabControl.Height = Me.Height
        TabControl.Width = Me.Width
        TabControl.ItemSize = New System.Drawing.Size((TabControl.Width - 0) / 17, 20)
        TabControl.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        TabControl.Refresh()
    End Sub
    Sub AllSectionsActual()
        Dim i As Integer
        ' Slots 1–300 are cleared before the copies.
        For i = 1 To 300
            AllSectionActual(i) = ""
        Next
        ' Each block copies one section array, starting at its index 1, into the next run of
        ' slots. The source index is the slot minus the block's offset, so slot 17 takes
        ' TurnToolChangeSectionActual(1) and slot 30 takes its 14th entry.
        For i = 1 To 16
            AllSectionActual(i) = TurnStartProgramSectionActual(i)
        Next
        For i = 17 To 16 + 14
            AllSectionActual(i) = TurnToolChangeSectionActual(i - 16)
        Next
        For i = 31 To 30 + 11
            AllSectionActual(i) = TurnRapidMoveSectionActual(i - 30)
        Next
        For i = 42 To 41 + 10
            AllSectionActual(i) = TurnFeedMoveSectionActual(i - 41)
        Next
        For i = 52 To 51 + 11
            AllSectionActual(i) = TurnCannedCycleSectionActual(i - 51)
        Next
        For i = 63 To 62 + 7
            AllSectionActual(i) = TurnSystemCycleSectionActual(i - 62)
        Next
        For i = 70 To 69 + 14
            AllSectionActual(i) = TurnMiscSectionActual(i - 69)
        Next
        For i = 84 To 83 + 11
            AllSectionActual(i) = MillToolChangeSectionActual(i - 83)
        Next
        ' Mill rapid-move entries fill 137 slots, 95 to 231; for example, slot 100 maps to
        ' MillRapidMoveSectionActual(6).
        For i = 95 To 94 + 137
            AllSectionActual(i) = MillRapidMoveSectionActual(i - 94)
        Next
        For i = 232 To 231 + 36
            AllSectionActual(i) = MillFeedMoveSectionActual(i - 231)
        Next
        For i = 268 To 267 + 71
            AllSectionActual(i) = MillRapidDrillSectionActual(i - 267)
        Next
        For i = 339 To 338 + 77
            AllSectionActual(i) = MillCannedCycleSectionActual(i - 338)
        Next
        For i = 416 To 415 + 11
            AllSectionActual(i) = MillMiscSectionActual(i - 415)
        Next
        For i = 427 To 426 + 23
            AllSectionActual(i) = MillSubSpindleSectionActual(i - 426)
        Next
        ' The probe block comes last and fills slots 450 to 518.
        For i = 450 To 449 + 69
            AllSectionActual(i) = MillProbeSectionActual(i - 449)
        Next
    End Sub
End Class
