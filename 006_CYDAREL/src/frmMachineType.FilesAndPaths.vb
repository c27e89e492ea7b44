' Lets the user pick a source template, checks its header line, resolves the :LIBRARY= and
' :INCLUDE= references inside it, and hands the file to a separate post executable. OpenFile and
' LoadExternalPosts read the first line and set the shared Path. CheckSource then loads the whole
' file into SaveFiles and sends each reference to ChangePaths or FileExists. Those two report back
' through the shared BadPath, CommandPath, SPath, SourcePath and GenName fields. MenuUpdate and
' LoadMenu keep a four-slot recent-file list in univ.ini after fourteen preference lines, where
' the word File marks an empty slot.
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmMachineType
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loops until the user picks a template with an accepted header, or cancels. On a match with
    ''' PostArray it writes postinfo, starts the matching executable and ends the application; it
    ''' also ends if no entry matches.
    ''' </summary>
    Public Sub OpenFile()
        Dim Temp As String
        Dim Checkvar As String
        Dim AllowPost As Short
StartOver:
        ' If the dialog is cancelled, FileName stays empty and the FileOpen below fails, so this
        ' handler leaves the sub quietly.
        On Error GoTo HandlerOpenFileDialog
        dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
        dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\LatheSourceTemplates\"
        dlgOpenOpen.FilterIndex = 1
        dlgOpenOpen.FileName = ""
        dlgOpenOpen.ShowDialog()
        ' Forward slashes are turned into backslashes so that the drive and folder slicing later
        ' on sees Windows separators.
        dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
        FileOpen(1, dlgOpenOpen.FileName, OpenMode.Input)
        ' From here on, file errors show a message and carry on with the next statement instead of
        ' leaving.
        On Error GoTo HandlerFileOpen
        Temp = LineInput(1)
        FileClose(1)
        Path = dlgOpenOpen.FileName
        AllowPost = 0
        ' Only the start of the first line is tested here. The exact match against PostArray comes
        ' later, so a header can pass this gate and still match no post.
        If Strings.Left(Temp, 5) = "*CINM" Then AllowPost = 1
        If Strings.Left(Temp, 7) = "*FADALM" Then AllowPost = 1
        If Strings.Left(Temp, 7) = "*FANUCM" Then AllowPost = 1
        If Strings.Left(Temp, 4) = "*HHM" Then AllowPost = 1
        If Strings.Left(Temp, 9) = "*SIEMENSM" Then AllowPost = 1
        If Strings.Left(Temp, 7) = "*FANUCT" Then AllowPost = 1
        If Strings.Left(Temp, 7) = "*OKUMAL" Then AllowPost = 1
        If Strings.Left(Temp, 9) = "*SIEMENST" Then AllowPost = 1
        If Strings.Left(Temp, 9) = "*BELSATRO" Then AllowPost = 1
        ' If no prefix matched, the user is warned with Msg2 and the dialog opens again.
        If AllowPost = 0 Then
            MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
            GoTo StartOver
        End If
CheckFile:
        CheckSource()
        ' A BadPath of 3 abandons the open, and a BadPath of 2 restarts the file choice. Any other
        ' value goes on to the post lookup.
        If BadPath = 3 Then Exit Sub
        If BadPath = 2 Then GoTo StartOver
        Dim i As Integer
        ' The whole first line must equal "*" plus a PostArray entry, for example "*FANUCM" for
        ' the entry FANUCM. Entries 1 through 33 are checked.
        For i = 1 To 33
            Checkvar = "*" & PostArray(i)
            If Temp = Checkvar Then
                Dim drive As String
                ' The drive is the first two characters of the chosen path, for example "C:" from
                ' "C:\X\A.SRC".
                drive = Strings.Left(dlgOpenOpen.FileName, 2)
                On Error GoTo HandlerFileOpen
                ' postinfo holds three lines, a mode word, the template path and its drive, which
                ' the started executable is given to read.
                FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                PrintLine(1, "NO_TEMPLATE")
                PrintLine(1, dlgOpenOpen.FileName)
                PrintLine(1, drive)
                FileClose(1)
                Dim StupidVar As String
                ' The HHM post is the one entry whose executable name differs from its entry, and
                ' it runs Heidenm.exe.
                If PostArray(i) <> "HHM" Then
                    StupidVar = My.Application.Info.DirectoryPath & "\" & PostArray(i) & ".exe"
                Else
                    StupidVar = My.Application.Info.DirectoryPath & "\" & "Heidenm.exe"
                End If
                ' End follows straight away, so this form's process stops once the post program
                ' has been started.
                System.Diagnostics.Process.Start(System.IO.Path.GetFullPath(StupidVar), "")
                End
            End If
        Next
        End
        Exit Sub
' Shows a generic file error and resumes at the next statement, so the remaining steps still run.
HandlerFileOpen:
        MsgBox(Msg1, vbExclamation, Msg11)
        Resume Next
HandlerOpenFileDialog:
        Exit Sub
    End Sub

    ''' <summary>
    ''' Reads all eighteen lines of univ.ini and puts Path at the front of the recent list, pushing
    ''' the older entries down one slot. It then writes every line back. If Path is already listed,
    ''' it leaves early and the file is not rewritten.
    ''' </summary>
    Public Sub MenuUpdate()
        'This procedure updates the most recently used file list.

        Dim intI As Integer
        Dim strFileName As String
        Dim strTemp(3) As String
        Dim strTemp2(3) As String
        Dim strPreference(20) As String
        strFileName = My.Application.Info.DirectoryPath & "\univ.ini"
        On Error GoTo HandlerError

        FileOpen(1, strFileName, OpenMode.Input)
        strPreference(0) = LineInput(1)
        strPreference(1) = LineInput(1)
        strPreference(2) = LineInput(1)
        strPreference(3) = LineInput(1)
        strPreference(4) = LineInput(1)
        strPreference(5) = LineInput(1)
        strPreference(6) = LineInput(1)
        strPreference(7) = LineInput(1)
        strPreference(8) = LineInput(1)
        strPreference(9) = LineInput(1)
        strPreference(10) = LineInput(1)
        strPreference(11) = LineInput(1)
        strPreference(12) = LineInput(1)
        strPreference(13) = LineInput(1)

        strTemp(0) = LineInput(1)
        strTemp(1) = LineInput(1)
        strTemp(2) = LineInput(1)
        strTemp(3) = LineInput(1)


        FileClose(1)
        ' Slot 0 is made visible up front, since Path always ends up in it unless the sub leaves
        ' early.
        mnuFileArray(0).Visible = True
        barFile7.Visible = True

        For intI = 0 To 3
            ' A path already in any slot ends the sub with no reordering and no write.
            If strTemp(intI) = Path Then
                Exit Sub
            End If
            ' The first File placeholder decides how far the entries shift. For example, with
            ' slots [A, B, File, File] and Path C, the index 2 branch gives [C, A, B, File].
            If strTemp(intI) = "File" Then
                If intI < 1 Then
                    strTemp(intI) = Path
                    mnuFileArray(intI).Text = Path
                    mnuFileArray(intI).Visible = True
                    GoTo EnputFirstFile
                End If
                ' Only the slots before the empty one move down one place, and the placeholder
                ' slot now holds the old last entry.
                If intI = 1 Then
                    mnuFileArray(0).Text = Path
                    mnuFileArray(intI).Text = strTemp(0)
                    strTemp(0) = Path
                    strTemp(intI) = mnuFileArray(intI).Text
                    mnuFileArray(intI).Visible = True
                    GoTo EnputFirstFile
                End If
                If intI = 2 Then
                    mnuFileArray(0).Text = Path
                    mnuFileArray(1).Text = strTemp(0)
                    mnuFileArray(2).Text = strTemp(1)
                    strTemp(0) = Path
                    strTemp(1) = mnuFileArray(1).Text
                    strTemp(2) = mnuFileArray(2).Text
                    mnuFileArray(intI).Visible = True
                    GoTo EnputFirstFile
                End If
                If intI = 3 Then
                    mnuFileArray(0).Text = Path
                    mnuFileArray(1).Text = strTemp(0)
                    mnuFileArray(2).Text = strTemp(1)
                    mnuFileArray(3).Text = strTemp(2)
                    strTemp(0) = Path
                    strTemp(1) = mnuFileArray(1).Text
                    strTemp(2) = mnuFileArray(2).Text
                    strTemp(3) = mnuFileArray(3).Text
                    mnuFileArray(intI).Visible = True
                    GoTo EnputFirstFile
                End If
            End If
        Next intI

        ' Reached only when all four slots are filled and none equals Path. For example, [A, B, C,
        ' D] with Path E becomes [E, A, B, C], and D is dropped.
        mnuFileArray(0).Text = Path
        For intI = 0 To 2
            mnuFileArray(intI + 1).Text = strTemp(intI)
        Next intI

        For intI = 0 To 3
            strTemp(intI) = mnuFileArray(intI).Text
        Next intI
' Every branch that fills an empty slot jumps here. The preferences go back first, then the four
' slots, so the line order matches what LoadMenu expects.
EnputFirstFile:
        On Error GoTo HandlerError

        FileOpen(1, strFileName, OpenMode.Output)
        PrintLine(1, strPreference(0))
        PrintLine(1, strPreference(1))
        PrintLine(1, strPreference(2))
        PrintLine(1, strPreference(3))
        PrintLine(1, strPreference(4))
        PrintLine(1, strPreference(5))
        PrintLine(1, strPreference(6))
        PrintLine(1, strPreference(7))
        PrintLine(1, strPreference(8))
        PrintLine(1, strPreference(9))
        PrintLine(1, strPreference(10))
        PrintLine(1, strPreference(11))
        PrintLine(1, strPreference(12))
        PrintLine(1, strPreference(13))


        PrintLine(1, strTemp(0))
        PrintLine(1, strTemp(1))
        PrintLine(1, strTemp(2))
        PrintLine(1, strTemp(3))
        FileClose(1)

        Exit Sub

' Shows a generic message and resumes, so a missing or short univ.ini still lets the following
' lines run.
HandlerError:
        MsgBox(Msg1, vbExclamation, Msg11)
        Resume Next
    End Sub

    ''' <summary>
    ''' Skips the fourteen preference lines of univ.ini, then shows each of the four recent slots
    ''' that does not hold the File placeholder.
    ''' </summary>
    Public Sub LoadMenu()
        'This procedure loads the most recently used file list.

        Dim intI As Integer
        Dim objTemp As Object
        Dim strFileName As String
        Dim strTemp(3) As String
        strFileName = My.Application.Info.DirectoryPath & "\univ.ini"
        On Error GoTo HandlerError
        FileOpen(1, strFileName, OpenMode.Input)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        objTemp = LineInput(1)
        strTemp(0) = LineInput(1)
        strTemp(1) = LineInput(1)
        strTemp(2) = LineInput(1)
        strTemp(3) = LineInput(1)
        FileClose(1)
        ' The separator bar is shown as soon as any real entry exists. Placeholder slots keep
        ' whatever visibility they already had.
        For intI = 0 To 3
            If strTemp(intI) <> "File" Then
                mnuFileArray(intI).Text = strTemp(intI)
                mnuFileArray(intI).Visible = True
                barFile7.Visible = True
            End If

        Next intI
        Exit Sub

HandlerError:
        MsgBox(Msg1, vbExclamation, Msg11)
        Resume Next
    End Sub


    ''' <summary>
    ''' Loads the file at Path into SaveFiles from index 1, with a "Done" sentinel after the last
    ''' line. It then checks each library or include reference and reads the file again while
    ''' BadPath stays 1. Any error shows the error number and leaves the sub.
    ''' </summary>
    Public Sub CheckSource()
        Dim SaveCount As Integer
        Dim TempString As String

        Dim i As Integer
' SaveFiles is cleared over indexes 1 to 10000 on every pass, so a shorter file read again leaves
' no stale lines behind.
StartOver:
        For i = 1 To 10000
            SaveFiles(i) = ""
        Next

        On Error GoTo HandlerError
        SaveCount = 1
        FileOpen(1, Path, OpenMode.Input)
        While Not EOF(1)
            TempString = LineInput(1)
            SaveFiles(SaveCount) = TempString
            SaveCount = SaveCount + 1
        End While
        FileClose(1)
        ' The sentinel lets the scan below stop at the real end of the data. A source line whose
        ' text is exactly Done also stops it.
        SaveFiles(SaveCount) = "Done"

        BadPath = 0
        On Error GoTo HandlerError
        ' LineCount is not a local variable, so its final value is still there after this sub
        ' returns.
        For LineCount = 1 To SaveCount
            If SaveFiles(LineCount) = "Done" Then Exit For
            ' The path starts at character 10, after the nine-character ":LIBRARY=" prefix.
            ' References ending in the four listed library names are not checked.
            If Strings.Left(SaveFiles(LineCount), 9) = ":LIBRARY=" Then
                If Not (Strings.Right(SaveFiles(LineCount), 22) = "LATHE_MULTI_TURRET.LIB") And Not (Strings.Right(SaveFiles(LineCount), 25) = "MILLTURN_MULTI_TURRET.LIB") And Not (Strings.Right(SaveFiles(LineCount), 18) = "MILLTURN_PROBE.LIB") And Not (Strings.Right(SaveFiles(LineCount), 9) = "PROBE.LIB") Then
                    CommandPath = SaveFiles(LineCount)
                    SPath = CommandPath
                    ' A reference that starts with ".\" sets BadPath to 1 and returns without any
                    ' check.
                    If Mid(SaveFiles(LineCount), 10, 2) = ".\" Then
                        BadPath = 1
                        Exit Sub
                    End If
                    ' Any other reference that starts with a dot is checked as written by
                    ' FileExists, and the scan ends there.
                    If Mid(SaveFiles(LineCount), 10, 1) = "." Then
                        BadPath = 0 : FileExists()
                        Exit Sub
                    End If
                    ' Character 11 being ":" means the reference holds a drive, as in
                    ' ":LIBRARY=C:\LIB\X.LIB". Otherwise, as in ":LIBRARY=LIB\X.LIB", ChangePaths
                    ' resolves it against the source's folder.
                    If Mid(SaveFiles(LineCount), 11, 1) <> ":" Then
                        ChangePaths()
                        If BadPath = 1 Then Exit For
                        If BadPath = 2 Then Exit For
                    Else
                        FileExists()
                        If BadPath = 1 Then Exit For
                        If BadPath = 2 Then Exit For
                    End If
                End If
            End If
            ' Include references follow the same rules as library references, except there is no
            ' ".\" case and no names are skipped.
            If Strings.Left(SaveFiles(LineCount), 9) = ":INCLUDE=" Then
                CommandPath = SaveFiles(LineCount)
                SPath = CommandPath
                If Mid(SaveFiles(LineCount), 10, 1) = "." Then
                    BadPath = 0 : FileExists()
                    Exit Sub
                End If
                If Mid(SaveFiles(LineCount), 11, 1) <> ":" Then
                    ChangePaths()
                    If BadPath = 1 Then Exit For
                    If BadPath = 2 Then Exit For
                Else
                    FileExists()
                    If BadPath = 1 Then Exit For
                    If BadPath = 2 Then Exit For
                End If
            End If
HandlerErr:
        Next
        ' BadPath 1 means a reference was not found and frmPath was shown, so the source is read
        ' and checked again from the start.
        If BadPath = 1 Then GoTo StartOver
        Exit Sub
HandlerError:
        MsgBox(Err.Number)
    End Sub

    ''' <summary>
    ''' Resolves a reference with no drive against the folder of Path. It rewrites CommandPath, sets
    ''' SourcePath to that folder and GenName to the uppercased folder, and opens frmPath if the
    ''' file does not exist.
    ''' </summary>
    Public Sub ChangePaths()
        Dim i As Integer
        Dim GenCount As Object
        Dim RightChar As String
        Dim TempVar As Object
        Dim BackSlash As Integer
        Dim NewLeftPath As String
        Dim DriveLetter As String
        Dim FinalPath As String
        Dim RestOfPath As String
        Dim FPath As String
        Dim TempPath As String
        Dim LeftPath As String
        Dim Counter2 As Integer
        TempVar = ""
        On Error GoTo HandlerError
        ' Trims characters from the right of Path until the text ends in a backslash. For
        ' "C:\A\F.SRC", TempVar ends as "C:\A\" with i = 6.
        For i = 1 To Len(Path)
            RightChar = Strings.Right(TempVar, 1)
            If RightChar = "\" Then Exit For
            TempVar = Strings.Left(Path, Len(Path) - i)
        Next
        ' A Path with no backslash trims down to empty. In that case the reference text itself
        ' becomes TempVar, and the folder below comes out empty.
        If TempVar = "" Then
            Counter2 = Len(CommandPath)
            TempVar = Strings.Right(CommandPath, Counter2 - 9)
        End If
        GenCount = i
        Counter2 = Len(Path)
        ' The loop stops one pass after TempVar has reached the backslash, so the folder with its
        ' backslash is one character longer than Counter2 - GenCount.
        NewLeftPath = Strings.Left(Path, Counter2 - GenCount + 1)
        SourcePath = NewLeftPath
        GenName = UCase(TempVar)
        Counter2 = Len(CommandPath)
        ' These first nine characters are the ":LIBRARY=" or ":INCLUDE=" prefix, which is kept and
        ' put back onto the rewritten CommandPath.
        DriveLetter = Strings.Left(CommandPath, 9)
        RestOfPath = Strings.Right(CommandPath, Counter2 - 9)
        Counter2 = Len(RestOfPath)
        FinalPath = RestOfPath
        FPath = ""
        BackSlash = InStr(1, FinalPath, "\", CompareMethod.Text)
        ' A reference whose second character is ":" already holds a drive, so it is checked as
        ' written.
        If Mid(RestOfPath, 2, 1) = ":" Then
            TempPath = RestOfPath
            GoTo LeaveFalseLoop
        End If
        ' A leading backslash means a path from the root of Path's drive. With Path "C:\A\F.SRC",
        ' "\LIB\X.LIB" becomes "C:\LIB\X.LIB".
        If BackSlash = 1 Then
            FinalPath = Strings.Left(Path, 2)
            CommandPath = DriveLetter & FinalPath & RestOfPath
            TempPath = FinalPath & RestOfPath
        Else
            ' Otherwise the reference is relative to the source's folder. With Path "C:\A\F.SRC",
            ' "LIB\X.LIB" becomes "C:\A\LIB\X.LIB".
            CommandPath = DriveLetter & NewLeftPath & RestOfPath
            TempPath = NewLeftPath & RestOfPath
            ' When Path gave no drive-qualified folder, "?" is looked up in place of the combined
            ' path.
            If Mid(TempPath, 2, 1) <> ":" Then
                TempPath = "?"
            End If
        End If
LeaveFalseLoop:
        ' Dir returns an empty string when nothing matches. That empty result, together with the
        ' error 52 route below, leads to the not-found dialog.
        FPath = Dir(TempPath, 0)
LeaveChangePaths:
        ' SPath still holds the unmodified reference line, and that is what goes into frmPath for
        ' the user to edit.
        If FPath = "" Then
            BadPath = 1
            frmPath.txtRename.Text = SPath
            frmPath.ShowDialog()
        End If
        Exit Sub
HandlerError:
        ' Error 52 is treated the same as a missing file. Any other error shows its number with
        ' the caption "changepaths" and ends the sub.
        If Err.Number = 52 Then
            Err.Clear()
            FPath = ""
            GoTo LeaveChangePaths
        Else
            MsgBox(Err.Number, MsgBoxStyle.Critical, "changepaths")
        End If
    End Sub

    ''' <summary>
    ''' Checks a reference that already holds a full or dotted path. It sets SourcePath to the
    ''' uppercased path and GenName to MILL.LIB or LATHE.LIB by suffix, or to empty otherwise, and
    ''' opens frmPath if the file is missing.
    ''' </summary>
    Public Sub FileExists()
        Dim tmppath As String
        Dim StringVar As String
        Dim TempString As Object
        On Error GoTo HandlerError
        Dim Counter As Integer
        Counter = Len(CommandPath)
        ' Drops the nine-character prefix, so ":INCLUDE=C:\X\Y.LIB" is looked up as "C:\X\Y.LIB".
        StringVar = Strings.Right(CommandPath, Counter - 9)
        tmppath = Dir(StringVar, 0)
        TempString = 0
        SourcePath = UCase(StringVar)
        GenName = ""
        ' Only the end of the name is tested, so any path ending in MILL.LIB or LATHE.LIB gets
        ' that GenName.
        If Strings.Right(SourcePath, 8) = "MILL.LIB" Then
            GenName = "MILL.LIB"
        End If
        If Strings.Right(SourcePath, 9) = "LATHE.LIB" Then
            GenName = "LATHE.LIB"
        End If

LeaveFileExists:
        If tmppath = "" Then
            BadPath = 1
            frmPath.txtRename.Text = SPath
            frmPath.ShowDialog()
        End If
        Exit Sub
HandlerError:
        ' Error 52 counts as a missing file. Other errors end the sub with no message.
        If Err.Number = 52 Then
            Err.Clear()
            tmppath = ""
            GoTo LeaveFileExists
        End If
    End Sub

    ''' <summary>
    ''' Sends the template named by Library straight to its post program, with no header prefix
    ''' check and no reference check. The flow is otherwise the same as OpenFile, but postinfo is
    ''' marked EXTERNAL_TEMPLATE.
    ''' </summary>
    Sub LoadExternalPosts()
        Dim CheckVar As String
        Dim TemporaryString As String
        ' A Library path that does not exist is reported, and nothing else happens.
        If Dir(Library) = "" Then
            MsgBox(Msg1, vbExclamation, Msg11)
            Exit Sub
        End If
        On Error GoTo HandlerFileOpen
        FileOpen(1, Library, OpenMode.Input)
        TemporaryString = LineInput(1)
        FileClose(1)
        Path = Library
        Dim DemFlag As Integer
        ' As in OpenFile, a matching first line starts the post executable and ends the
        ' application. No match also ends it.
        For DemFlag = 1 To 33
            CheckVar = "*" & PostArray(DemFlag)
            If TemporaryString = CheckVar Then
                Dim drive As String
                drive = Strings.Left(Library, 2)
                On Error GoTo HandlerFileOpen
                FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                PrintLine(1, "EXTERNAL_TEMPLATE")
                PrintLine(1, Library)
                PrintLine(1, drive)
                FileClose(1)
                Dim StupidVar As String
                If PostArray(DemFlag) <> "HHM" Then
                    StupidVar = My.Application.Info.DirectoryPath & "\" & PostArray(DemFlag) & ".exe"
                Else
                    StupidVar = My.Application.Info.DirectoryPath & "\" & "Heidenm.exe"
                End If
                System.Diagnostics.Process.Start(System.IO.Path.GetFullPath(StupidVar), "")
                End
            End If
        Next
        End

        Exit Sub
HandlerFileOpen:
        MsgBox(Msg1, vbExclamation, Msg11)
        Resume Next
    End Sub

    ''' <summary>
    ''' Dispatches on the Name of the clicked toolbar item, so renaming an item in the designer
    ''' breaks its case here.
    ''' </summary>
    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked
        Select Case e.ClickedItem.Name
            Case "NewSource"
                fraMachine.Enabled = True
                fraControllerType.Enabled = True
                fraControllerName.Enabled = True
                fraControllerName.Text = "Controller Name"
                optTypeMill.Enabled = True
                ' The lathe option is enabled only when LatheFlag is 1, while the mill option is
                ' always enabled.
                If LatheFlag = 1 Then optTypeLathe.Enabled = True
                txtMachType.Enabled = True
                lblMachineType.Enabled = True
                lstControllerType.Enabled = True
                lstController.Enabled = True
                optTypeMill.Focus()
            Case "OpenSource"
                OpenFile()
            Case "DeleteSource"
                frmDelete.Show()
            Case "ItemHelp"
                Support.WhatsThisMode(Me)
            Case "Compile"
                frmCompile.ShowDialog()
            ' frmBrowse is loaded but hidden before the preferences form opens.
            Case "Pref"
                frmBrowse.Show()
                frmBrowse.Visible = False
                frmPreferences.Show()
        End Select
    End Sub
    ''' <summary>
    ''' Every resize pins the form to the top-left corner, removes its border and window buttons,
    ''' and sizes it to match frmPostGenerater.
    ''' </summary>
    Private Sub frmMachineType_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Left = 0
        Top = 0
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ControlBox = False
        Me.Width = frmPostGenerater.Width
        Me.Height = frmPostGenerater.Height
    End Sub

    Private Sub fraMachine_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fraMachine.Enter

    End Sub

    Private Sub frmMachineType_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
End Class
