' Fills the controller-name list from the chosen machine kind and controller family, and handles
' the form's menu commands. The selection handler clears the name list and both legacy flags, then
' adds a fixed block of names picked by the checked machine option and the selected index of the
' family list. Lathe and mill-turn names appear only when LatheFlag is 1. Help menus open a
' compiled help file from TestDirectory or the application folder, and editor menus start external
' programs through Shell. Both open commands read a source file's first line, validate it through
' the shared Path and BadPath fields and CheckSource, write a postinfo file, launch an executable
' named from PostArray, and then end the application.
Partial Class frmMachineType
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds lstController each time the family changes. The result depends on two things: which
    ''' machine option is checked and the family index. A family index of -1 (no selection), or any
    ''' index with no matching block, leaves the list empty with the plain caption.
    ''' </summary>
    Private Sub lstControllerType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstControllerType.SelectedIndexChanged

        ' Clearing first makes each change a full rebuild. Without it, names from the previously
        ' selected family would pile up under the new one.
        lstController.Items.Clear()
        ' Both legacy flags and the frame caption are reset on every change. Only the legacy
        ' blocks (mill index 5 or 6, lathe index 4) set a flag back to 1 and switch the caption.
        MillLegacy = 0
        LatheLegacy = 0
        fraControllerName.Text = "Controller Name"

        ' The mill blocks test the index with separate If statements, not ElseIf. Each index
        ' matches at most one block, so the effect is the same.
        If optTypeMill.Checked = True Then

            ' Index 0 adds 12 names.
            If lstControllerType.SelectedIndex = 0 Then
                lstController.Items.Add("Veltabex Acramatic 2")
                lstController.Items.Add("Veltabex Acramatic 3")
                lstController.Items.Add("Veltabex Acramatic 8D")
                lstController.Items.Add("Veltabex Big Blue")
                lstController.Items.Add("Veltabex Acramatic 850")
                lstController.Items.Add("Veltabex Acramatic 900")
                lstController.Items.Add("Veltabex Acramatic 2100")
                lstController.Items.Add("Veltabex Acramatic 1250")
                lstController.Items.Add("Veltabex 2100 4th axis about X")
                lstController.Items.Add("Veltabex 2100 4th axis about Y")
                lstController.Items.Add("Veltabex 2100 5th axis")
                lstController.Items.Add("Veltabex 2100 CAMWorks 5 axis")
            End If
            ' Index 1 adds 29 names. Some names also appear under index 5 (for example "Zenronex
            ' 5M"), so the same text can come from a legacy and a non-legacy family.
            If lstControllerType.SelectedIndex = 1 Then
                lstController.Items.Add("Generic 3axis Zenronex")
                lstController.Items.Add("Generic 3axis Zenronex with Preload Tool")
                lstController.Items.Add("Generic 3axis Zenronex using Work and Sub Coordinates")
                lstController.Items.Add("Generic 4axis Zenronex Preposition")
                lstController.Items.Add("Generic 4axis Zenronex Multiaxis")
                lstController.Items.Add("Generic 5axis Zenronex Preposition")
                lstController.Items.Add("Generic 5axis Zenronex Multiaxis")
                lstController.Items.Add("Generic 5axis World Coordinate Output")
                lstController.Items.Add("Zenronex 5M")
                lstController.Items.Add("Zenronex 7M")
                lstController.Items.Add("HAAS VF 3axis")
                lstController.Items.Add("HAAS VF 4axis")
                lstController.Items.Add("HAAS VF 5axis")
                lstController.Items.Add("HAAS VF 5axis using RTCP")
                lstController.Items.Add("HAAS UMC 750")
                lstController.Items.Add("Generic 3axis Zenronex Probing")
                lstController.Items.Add("Generic 4axis Zenronex Preposition Linear Cylindrical")
                lstController.Items.Add("Generic 4axis Zenronex Preposition Angular Cylindrical")
                lstController.Items.Add("Generic 4axis HAAS Preposition Linear Cylindrical")
                lstController.Items.Add("Generic 4axis Zenronex Multiaxis Linear Cylindrical")
                lstController.Items.Add("Generic 4axis Zenronex Multiaxis Angular Cylindrical")
                lstController.Items.Add("Generic 4axis HAAS Multiaxis Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Zenronex Preposition Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Zenronex Preposition Angular Cylindrical")
                lstController.Items.Add("Generic 5axis HAAS Preposition Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Zenronex Multiaxis Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Zenronex Multiaxis Angular Cylindrical")
                lstController.Items.Add("Generic 5axis HAAS Multiaxis Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Zenronex Multiaxis Euler Angles")

            End If
            ' Index 2 adds 18 names.
            If lstControllerType.SelectedIndex = 2 Then
                lstController.Items.Add("Velvitra 135 (2 Axis)")
                lstController.Items.Add("Velvitra 145 (2 Axis)")
                lstController.Items.Add("Velvitra 145 (3 Axis)")
                lstController.Items.Add("Velvitra 151")
                lstController.Items.Add("Velvitra 155")
                lstController.Items.Add("Velvitra 232")
                lstController.Items.Add("Velvitra 355")
                lstController.Items.Add("Velvitra 360")
                lstController.Items.Add("Velvitra 415")
                lstController.Items.Add("Velvitra 2500")
                lstController.Items.Add("Velvitra 151 (ISO)")
                lstController.Items.Add("Velvitra 155 (ISO)")
                lstController.Items.Add("Velvitra 426")
                lstController.Items.Add("Velvitra 4th axis about X")
                lstController.Items.Add("Velvitra 4th axis about Y")
                lstController.Items.Add("Velvitra 5th axis")
                lstController.Items.Add("Velvitra CAMWorks 5 axis")
                lstController.Items.Add("Velvitra 2500 Probing")

            End If
            If lstControllerType.SelectedIndex = 3 Then

                ' Index 3 adds 12 names.
                lstController.Items.Add("Generic 3axis Dalnenor")
                lstController.Items.Add("Generic 3axis Dalnenor with Preload Tool")
                lstController.Items.Add("Generic 3axis Dalnenor Probing")
                lstController.Items.Add("Generic 4axis Dalnenor Preposition")
                lstController.Items.Add("Generic 4axis Dalnenor Multiaxis")
                lstController.Items.Add("Generic 4axis Dalnenor Preposition Linear Cylindrical")
                lstController.Items.Add("Generic 4axis Dalnenor Multiaxis Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Dalnenor Preposition")
                lstController.Items.Add("Generic 5axis Dalnenor Multiaxis")
                lstController.Items.Add("Generic 5axis Dalnenor Preposition Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Dalnenor Multiaxis Linear Cylindrical")
                lstController.Items.Add("Generic 5axis Dalnenor World Coordinate Output")

            End If
            If lstControllerType.SelectedIndex = 4 Then
                ' Index 4 adds 7 names.
                lstController.Items.Add("Siemens 810M")
                lstController.Items.Add("Siemens 840C")
                lstController.Items.Add("Siemens 802D")
                lstController.Items.Add("DMG Siemens 840D 4 axis")
                lstController.Items.Add("Siemens 840D Table/Table 5 axis")
                lstController.Items.Add("Siemens 840D Head/Head 5 axis")
                lstController.Items.Add("Siemens 802D Probing")

            End If
            ' Index 5 adds 22 names and marks the selection as legacy. The flag and caption set
            ' here persist until the next family change resets them.
            If lstControllerType.SelectedIndex = 5 Then

                lstController.Items.Add("Generic Zenronex")
                lstController.Items.Add("Zenronex Compatible")
                lstController.Items.Add("Haas")
                lstController.Items.Add("Zenronex OM")
                lstController.Items.Add("Zenronex OM (MV Junior)")
                lstController.Items.Add("Zenronex 5M")
                lstController.Items.Add("Zenronex 6M (Mori Seiki)")
                lstController.Items.Add("Zenronex 6M (Seiki Seicos MII)")
                lstController.Items.Add("Zenronex 6M (Hitachi Seiki)")
                lstController.Items.Add("Zenronex 6M (SNK-5axis)")
                lstController.Items.Add("General Numeric 6M")
                lstController.Items.Add("Zenronex 7M")
                lstController.Items.Add("Zenronex 10M")
                lstController.Items.Add("Zenronex 11M")
                lstController.Items.Add("Zenronex 11F")
                lstController.Items.Add("Zenronex 15M")
                lstController.Items.Add("Zenronex 16M")
                lstController.Items.Add("Zenronex 3000C")
                lstController.Items.Add("Generic Zenronex 4th axis about X")
                lstController.Items.Add("Generic Zenronex 4th axis about Y")
                lstController.Items.Add("Generic Zenronex 5th axis")
                lstController.Items.Add("Generic Zenronex CAMWorks 5 axis")
                MillLegacy = 1
                fraControllerName.Text = "Controller Name (Previous CYDAREL Templates)"
            End If
            ' Index 6 adds 5 names and is legacy like index 5.
            If lstControllerType.SelectedIndex = 6 Then

                lstController.Items.Add("Dalnenor CNC 88 or newer")
                lstController.Items.Add("Dalnenor CNC 4th axis about X")
                lstController.Items.Add("Dalnenor CNC 4th axis about Y")
                lstController.Items.Add("Dalnenor CNC 5th axis")
                lstController.Items.Add("Dalnenor CNC CAMWorks 5 axis")
                MillLegacy = 1
                fraControllerName.Text = "Controller Name (Previous CYDAREL Templates)"
            End If

        End If

        ' The lathe and mill-turn blocks run only when LatheFlag is 1. Otherwise choosing either
        ' option leaves the list empty after the clear above.
        If LatheFlag = 1 Then
            If optTypeLathe.Checked = True Then
                ' Index 0 adds 12 names.
                If lstControllerType.SelectedIndex = 0 Then
                    lstController.Items.Add("Generic Zenronex 2axis")
                    lstController.Items.Add("Generic Zenronex 2axis with B Axis")
                    lstController.Items.Add("Generic Zenronex 2axis with Max RPM From TechDB")
                    lstController.Items.Add("Generic Zenronex 2axis with Sub Spindle")
                    lstController.Items.Add("Generic Zenronex 2axis with Work and Sub Coordinate")
                    lstController.Items.Add("Generic Zenronex 2axis with Tool Sequence")
                    lstController.Items.Add("Generic Zenronex 2axis with no Canned cycles")
                    lstController.Items.Add("Generic 2axis HAAS")
                    lstController.Items.Add("Generic Zenronex 4axis")
                    lstController.Items.Add("Generic Zenronex 4axis with Sub Spindle")
                    lstController.Items.Add("Generic Zenronex 4axis with no Canned cycles")
                    lstController.Items.Add("Generic Zenronex 2axis with B Axis Simultaneous")

                End If
                ' Index 1 adds 9 names. These are index 0's list minus the two "no Canned cycles"
                ' entries and "Generic 2axis HAAS". The same name can therefore sit at different
                ' positions: "Generic Zenronex 4axis" is ninth under index 0 but seventh here.
                If lstControllerType.SelectedIndex = 1 Then
                    lstController.Items.Add("Generic Zenronex 2axis")
                    lstController.Items.Add("Generic Zenronex 2axis with B Axis")
                    lstController.Items.Add("Generic Zenronex 2axis with Max RPM From TechDB")
                    lstController.Items.Add("Generic Zenronex 2axis with Sub Spindle")
                    lstController.Items.Add("Generic Zenronex 2axis with Work and Sub Coordinate")
                    lstController.Items.Add("Generic Zenronex 2axis with Tool Sequence")
                    lstController.Items.Add("Generic Zenronex 4axis")
                    lstController.Items.Add("Generic Zenronex 4axis with Sub Spindle")
                    lstController.Items.Add("Generic Zenronex 2axis with B Axis Simultaneous")

                End If
                ' Index 2 adds 7 names.
                If lstControllerType.SelectedIndex = 2 Then
                    lstController.Items.Add("OSP 7000")
                    lstController.Items.Add("OSP 3000 LB15")
                    lstController.Items.Add("OSP 5000 LB15")
                    lstController.Items.Add("OSP 5000 LB25")
                    lstController.Items.Add("OSP 2200 4 Axis")
                    lstController.Items.Add("OSP 3000 LC30 4 Axis")
                    lstController.Items.Add("OSP 5000 LC30 4 Axis")

                End If
                ' Index 3 adds 5 names.
                If lstControllerType.SelectedIndex = 3 Then
                    lstController.Items.Add("Siemens 810T")
                    lstController.Items.Add("Siemens 820T")
                    lstController.Items.Add("Siemens 840C")
                    lstController.Items.Add("Siemens 802D")
                    lstController.Items.Add("Siemens 840D")
                End If
                ' Index 4 adds 30 names and sets LatheLegacy with the legacy caption.
                If lstControllerType.SelectedIndex = 4 Then
                    lstController.Items.Add("Generic Zenronex")
                    lstController.Items.Add("Zenronex Compatible")
                    lstController.Items.Add("Zenronex OT")
                    lstController.Items.Add("Zenronex OTA")
                    lstController.Items.Add("Zenronex OTC")
                    lstController.Items.Add("Zenronex OTF")
                    lstController.Items.Add("Zenronex TC")
                    lstController.Items.Add("Zenronex 3T")
                    lstController.Items.Add("Zenronex 5T")
                    lstController.Items.Add("Zenronex 6T")
                    lstController.Items.Add("Zenronex 10T")
                    lstController.Items.Add("Zenronex 11T")
                    lstController.Items.Add("Zenronex 15T")
                    lstController.Items.Add("Zenronex 16T")
                    lstController.Items.Add("Zenronex 18T")
                    lstController.Items.Add("Zenronex 20A")
                    lstController.Items.Add("Zenronex 21T")
                    lstController.Items.Add("Zenronex 2000C")
                    lstController.Items.Add("Zenronex 3000C")
                    lstController.Items.Add("General Numeric 3T")
                    lstController.Items.Add("General Numeric 6T")
                    lstController.Items.Add("General Numeric 6T 4Axis")
                    lstController.Items.Add("Haas")
                    lstController.Items.Add("Yasnac 2000b")
                    lstController.Items.Add("Yasnac 2000g")
                    lstController.Items.Add("Yasnac 2000g - Mori Seiki")
                    lstController.Items.Add("Yasnac LX1")
                    lstController.Items.Add("Yasnac LX2")
                    lstController.Items.Add("Yasnac LX3")
                    lstController.Items.Add("Mazak T32")
                    LatheLegacy = 1
                    fraControllerName.Text = "Controller Name (Previous CYDAREL Templates)"
                End If
            End If

            ' The mill-turn block ignores the family index entirely, so any index, including -1,
            ' yields the same 15 names.
            If optTypeMillTurn.Checked = True Then

                lstController.Items.Add("Generic Single Turret Yaxis No Work Coord Zenronex")
                lstController.Items.Add("Generic Single Turret No Yaxis No Work Coord Zenronex")
                lstController.Items.Add("Generic Single Turret Yaxis Work Coord Zenronex")
                lstController.Items.Add("Generic Single Turret Baxis Yaxis Work Coord Zenronex")
                lstController.Items.Add("Generic Single Turret Yaxis Work Coord Sub Spindle Zenronex")
                lstController.Items.Add("Generic Single Turret Baxis Yaxis Work Coord Sub Spindle Zenronex")
                lstController.Items.Add("Generic Two Turret Yaxis Work Coord Zenronex")
                lstController.Items.Add("Generic Two Turret Yaxis Work Coord Sub Spindle Zenronex")
                lstController.Items.Add("Generic Two Turret Baxis Yaxis Work Coord Sub Spindle Zenronex")
                lstController.Items.Add("Generic Three Turret Yaxis Work Coord Zenronex")
                lstController.Items.Add("Generic Three Turret Yaxis Work Sub Spindle Coord Zenronex")
                lstController.Items.Add("Generic Four Turret Yaxis Work Coord Zenronex")
                lstController.Items.Add("Generic Four Turret Yaxis Work Coord Sub Spindle Zenronex")
                lstController.Items.Add("Generic Single Turret Baxis Simultaneous Yaxis Work Coord Zenronex")
                lstController.Items.Add("Generic Single Turret Baxis Yaxis Work Coord Probe Zenronex")

            End If
        End If

    End Sub


	''' <summary>
	''' Shows the About form modelessly, so the main form stays usable.
	''' </summary>
	Sub mnuAboutPost_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAboutPost.Click

		frmAbout.Show()

	End Sub

	''' <summary>
	''' The path rule is the same for every help menu here. An empty TestDirectory means the
	''' application folder; any other value is used as the folder with "\postref.chm" appended.
	''' </summary>
	Sub mnuAllCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAllCommands.Click
		Dim RefPath As String

		If TestDirectory = "" Then
			RefPath = My.Application.Info.DirectoryPath & "\postref.chm"
		Else
			RefPath = TestDirectory & "\postref.chm"
		End If
		Help.ShowHelpIndex(Me, RefPath)

	End Sub

	''' <summary>
	''' ShowDialog is modal, so this handler does not return until the compile form closes.
	''' </summary>
	Sub mnuCompile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCompile.Click

		frmCompile.ShowDialog()

	End Sub

	''' <summary>
	''' Opens the mill help index using the same TestDirectory-or-application-folder rule.
	''' </summary>
	Sub mnuContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuContents.Click
		Dim RefPath As String

		If TestDirectory = "" Then
			RefPath = My.Application.Info.DirectoryPath & "\mill.chm"
		Else
            RefPath = TestDirectory & "\mill.chm"
		End If
		Help.ShowHelpIndex(Me, RefPath)
    End Sub

	Private Sub mnuCopyBlock_Click()

		RegistryQuery()

	End Sub

	''' <summary>
	''' Shows the delete form modelessly.
	''' </summary>
	Sub mnudelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelete.Click

		frmDelete.Show()

	End Sub

    ''' <summary>
    ''' Shell's style argument "1" converts to a normal, focused window, and Wait set to False
    ''' returns at once with the process ID.
    ''' </summary>
    Sub mnuECEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuECEditor.Click
        Dim Success As Integer

        ' Any Shell failure, such as an empty or missing editor path, jumps to MPSError. The error
        ' is cleared there, so the menu simply does nothing visible.
        On Error GoTo MPSError
        Success = Shell(ECEditorPath, "1", False)

        Exit Sub
MPSError:
        Err.Clear()

    End Sub

    ''' <summary>
    ''' Starts the EDM editor with the same silent-failure handling as the other editor menus.
    ''' </summary>
    Sub mnuEDMEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMEditor.Click
        Dim Success As Integer

        On Error GoTo MPSError
        Success = Shell(EDMEditorPath, "1", False)

        Exit Sub
MPSError:
        Err.Clear()

    End Sub

    ''' <summary>
    ''' Opens the EDM post reference help index under the same folder rule.
    ''' </summary>
    Sub mnuEDMPostReference_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMPostReference.Click

		Dim RefPath As String

		If TestDirectory = "" Then
			RefPath = My.Application.Info.DirectoryPath & "\edmpostref.chm"
		Else
			RefPath = TestDirectory & "\edmpostref.chm"
		End If
		Help.ShowHelpIndex(Me, RefPath)

	End Sub

    ''' <summary>
    ''' Starts the EDM setup program. Failures are cleared silently.
    ''' </summary>
    Sub mnuEDMSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMSetup.Click
        Dim Success As Integer

        On Error GoTo MPSError
        Success = Shell(EDMEditorSetupPath, "1", False)

        Exit Sub
MPSError:
        Err.Clear()

    End Sub

    ''' <summary>
    ''' End stops the whole application immediately, without raising the form closing events.
    ''' </summary>
    Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click

		End

	End Sub

    Sub mnuFileArray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileArray.Click
        ' GetIndex turns the sender into its position in the menu control array. That position
        ' picks the caption used as the file path.
        Dim Index As Short = mnuFileArray.GetIndex(eventSender)
        Dim Dialogpath As String
        Dim Cmpr, ArrayIndex As Integer
        Dim FileString As String, SourceType As String, ControllerName As String, Comparison As String
        Dim SuccessInt As Integer


        ' On entry the menu caption is taken as the path and control jumps straight to MenuEntry;
        ' the dialog block below runs only through the GoTo after the "Universal" header check,
        ' and the file chosen there is checked in its place.
        Dialogpath = mnuFileArray(Index).Text
        GoTo MenuEntry

' Reached only from the GoTo after the header check refuses a file.
GetFile:
        ' A dialog error or Cancel goes to NoFile, which ends the handler without a message.
        On Error GoTo NoFile
        dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
        ' Unlike mnuOpen, this dialog starts in the LatheSourceTemplates subfolder of the
        ' application folder.
        dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\LatheSourceTemplates\"
        dlgOpenOpen.FilterIndex = 1
        ' Cancel ends the open; otherwise the file chosen replaces the refused one.
        If dlgOpenOpen.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then GoTo NoFile
        ' Forward slashes become backslashes before the name is used to check, read and record the
        ' file.
        dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
        Dialogpath = dlgOpenOpen.FileName

MenuEntry:

        ' Dir returns an empty string when no file matches the path. A stale recent-file entry
        ' therefore shows Msg1 and ends here.
        If Dir(Dialogpath) = "" Then
            MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
            Exit Sub
        Else

            ' From here on, a file error shows Msg1, and Resume Next continues at the statement
            ' after the one that failed, so a failed open is reported again by the read that
            ' follows.
            On Error GoTo ErrorHndl
            ' File number 1 is closed straight after reading the header line because the same
            ' number is reused below to write postinfo.
            FileOpen(1, Dialogpath, OpenMode.Input)
            FileString = LineInput(1)
            FileClose(1)

            ' A header whose first 15 characters match this text is refused with Msg2 and the
            ' dialog opens again. A second refused choice loops back to the dialog in the same
            ' way.
            If Microsoft.VisualBasic.Left(FileString, 15) = "*     Universal" Then
                MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
                GoTo GetFile
            End If

            ' Path and BadPath are shared with CheckSource. BadPath is reset to 0 before the call
            ' so only what CheckSource sets is seen afterwards.
            Path = Dialogpath
            BadPath = 0

            CheckSource()

            ' Both 2 and 3 end this handler, whereas mnuOpen reopens the dialog on 2.
            If BadPath = 3 Then
                Exit Sub
            ElseIf BadPath = 2 Then
                Exit Sub
            End If

            ' PostArray is read from index 1, so it must already hold at least 33 entries from
            ' there. An exact match is needed: the header must be "*" followed by the identifier
            ' with nothing after it.
            For ArrayIndex = 1 To 33

                If FileString = ("*" & PostArray(ArrayIndex)) Then
                    ' SourceType is the first two characters of the path. For a full path on drive
                    ' D, for example, it is "D:".
                    SourceType = Microsoft.VisualBasic.Left(Dialogpath, 2)
                    On Error GoTo ErrorHndl
                    ' OpenMode.Output replaces any earlier postinfo in the application folder. The
                    ' file gets three lines: a marker, the source path and SourceType.
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Dialogpath)
                    PrintLine(1, SourceType)
                    FileClose(1)

                    ' The identifier "HHM" maps to a fixed executable name. Any other identifier
                    ' ID maps to ID.exe in the application folder.
                    If PostArray(ArrayIndex) = "HHM" Then
                        Comparison = My.Application.Info.DirectoryPath & "\" & "Heidenm.exe"
                    Else
                        Comparison = My.Application.Info.DirectoryPath & "\" & PostArray(ArrayIndex) & ".exe"
                    End If

                    ' postinfo is closed before this launch, so its contents are complete on disk
                    ' when the program starts. The End that follows quits at once after the first
                    ' match, without waiting for the launched program.
                    SuccessInt = Shell(System.IO.Path.GetFullPath(Comparison), "1", False)
                    End
                End If

            Next

            End

        End If

        Exit Sub

' Cancel or a dialog error in the GetFile block ends here quietly.
NoFile: Exit Sub

' Shows Msg1 and resumes at the statement after the failing one instead of leaving the handler.
ErrorHndl: MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)

        Resume Next

    End Sub


	''' <summary>
	''' Starts the MPS editor. Failures are cleared silently.
	''' </summary>
	Sub mnuMPSEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMPSEditor.Click
		Dim Success As Integer

		On Error GoTo MPSError
		Success = Shell(MPSEditorPath, "1", False)

		Exit Sub
MPSError: 
		Err.Clear()

	End Sub

	''' <summary>
	''' Opens the help document in an external reader. Any Shell failure is cleared silently.
	''' </summary>
	Sub mnuMPSHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMPSHelp.Click
		Dim Success As Integer

		On Error GoTo MPSError
        ' The command line is the reader path, a space, then the document path.
        Dim HelpCommand As String = AdobePath & " " & MPSHelpPath
		Success = Shell(HelpCommand, "1", False)

		Exit Sub
MPSError: 
		Err.Clear()

	End Sub

	''' <summary>
	''' Re-enables the selection controls and resets the name-frame caption. The lathe option is
	''' enabled only when LatheFlag is 1, and focus moves to the mill option.
	''' </summary>
	Sub mnuNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNew.Click

		fraMachine.Enabled = True
		fraControllerType.Enabled = True
		fraControllerName.Enabled = True
		fraControllerName.Text = "Controller Name"
		optTypeMill.Enabled = True

        If LatheFlag = 1 Then
            optTypeLathe.Enabled = True
        End If


        lblMachineType.Enabled = True
		lstControllerType.Enabled = True
		lstController.Enabled = True

		optTypeMill.Focus()

	End Sub

    ''' <summary>
    ''' Opens a source file by dialog. After validation it writes postinfo, launches the matching
    ''' executable and ends the application.
    ''' </summary>
    Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
        Dim ControllerName, SuccessString As String
        Dim Dialogpath As String
        Dim Cmpr, ArrayIndex, Success As Integer
        Dim FileString, Check As String
        Dim SourceType, Comparison As String
        Dim SuccessInt As Integer
' Both a refused header and BadPath 2 return here, so the dialog repeats until an acceptable file
' is chosen or the user cancels.
Restart:
        On Error GoTo Quit
        dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
        dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
        dlgOpenOpen.FilterIndex = 1
        ' Clearing the name is what makes Cancel end the handler: the empty path makes FileOpen
        ' fail, and the handler jumps to Quit.
        dlgOpenOpen.FileName = ""
        dlgOpenOpen.ShowDialog()
        dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
        FileOpen(1, dlgOpenOpen.FileName, OpenMode.Input)
        ' Once the file is open, errors show Msg1 and continue with the next statement.
        On Error GoTo FileError
        FileString = LineInput(1)
        FileClose(1)
        Dim MachineMatchFlag As Short
        MachineMatchFlag = 0
        ' Nine header prefixes are accepted. A prefix match is enough here, but the loop below
        ' needs an exact match, so a header that passes this check yet has extra text launches
        ' nothing before End runs.
        If Microsoft.VisualBasic.Left(FileString, 5) = "*CINM" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 7) = "*FADALM" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 7) = "*FANUCM" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 4) = "*HHM" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 9) = "*SIEMENSM" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 7) = "*FANUCT" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 7) = "*OKUMAL" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 9) = "*SIEMENST" Then MachineMatchFlag = 1
        If Microsoft.VisualBasic.Left(FileString, 9) = "*BELSATRO" Then MachineMatchFlag = 1

        ' A header with none of the prefixes shows Msg2 and reopens the dialog.
        If MachineMatchFlag = 0 Then
            MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
            GoTo Restart
        End If
        Path = dlgOpenOpen.FileName
        BadPath = 0
        CheckSource()
        ' BadPath 3 from CheckSource ends the handler, and 2 reopens the dialog.
        If BadPath = 3 Then Exit Sub
        If BadPath = 2 Then GoTo Restart
        ' The menu is updated only after CheckSource accepts the file.
        MenuUpdate()
        ' This loop bound is 33, as in the recent-file handler, so PostArray needs 33
        ' entries from index 1 for this path. Unlike the other handler, there is no End inside the
        ' loop; the End after it ends the application.
        For ArrayIndex = 1 To 33
            If FileString = ("*" & PostArray(ArrayIndex)) Then
                ' SourceType takes the path's first two characters, as in the recent-file handler.
                SourceType = Microsoft.VisualBasic.Left(dlgOpenOpen.FileName, 2)
                On Error GoTo FileError

                ' postinfo is rewritten in the application folder with the marker, the source path
                ' and SourceType.
                SuccessString = My.Application.Info.DirectoryPath & "\postinfo"
                FileOpen(1, SuccessString, OpenMode.Output)
                PrintLine(1, "NO_TEMPLATE")
                PrintLine(1, dlgOpenOpen.FileName)
                PrintLine(1, SourceType)
                FileClose(1)
                ' "HHM" gets its fixed executable name, and other identifiers append ".exe" to
                ' themselves.
                If PostArray(ArrayIndex) = "HHM" Then
                    Comparison = My.Application.Info.DirectoryPath & "\" & "Heidenm.exe"
                Else
                    Comparison = My.Application.Info.DirectoryPath & "\" & PostArray(ArrayIndex) & ".exe"
                End If
                ' Because the loop keeps running after a launch, an identifier held twice in
                ' PostArray would rewrite postinfo and launch once per match.
                SuccessInt = Shell(System.IO.Path.GetFullPath(Comparison), "1", False)
            End If
        Next
        End

        Exit Sub

' Reached when the dialog step fails, including Cancel with the cleared file name.
Quit: Exit Sub
FileError:
        ' Shows Msg1, then Resume Next continues after the statement that failed.
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)

        Resume Next

    End Sub


	''' <summary>
	''' frmBrowse is shown and immediately hidden, so it is loaded but not visible when the
	''' preferences form opens.
	''' </summary>
	Sub mnuPreferences_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPreferences.Click

		frmBrowse.Show()
		frmBrowse.Visible = False
		frmPreferences.Show()

	End Sub

	Private Sub mnuSearch_Click()

	End Sub


	''' <summary>
	''' Opens the turning help index under the same TestDirectory-or-application-folder rule.
	''' </summary>
	Sub mnuTurnContents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTurnContents.Click
		Dim RefPath As String

		If TestDirectory = "" Then
			RefPath = My.Application.Info.DirectoryPath & "\turning.chm"
		Else
			RefPath = TestDirectory & "\turning.chm"
		End If
		Help.ShowHelpIndex(Me, RefPath)

	End Sub

    Private Sub optTypeEDM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Checked is read late-bound through the Object sender. Only the checked transition acts,
        ' so unchecking leaves System_Renamed and the text box unchanged.
        If eventSender.Checked Then

            ' The value ends with a carriage return and line feed, so the text box shows the
            ' system line followed by a line break.
            System_Renamed = ":SYSTEM=EDM" & vbCrLf
            txtMachType.Text = System_Renamed

        End If
    End Sub


End Class
