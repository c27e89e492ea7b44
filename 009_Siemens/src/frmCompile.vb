' Lets the user pick a .SRC source, optionally attach license text and a six-digit expiry, then
' checks the choice and compiles it. cmdOK_Click and filList_DoubleClick run the same checks. They
' then call OpenSource to resolve :LIBRARY= and :INCLUDE= lines, followed by Write_Batchfile, a
' compile routine and Open_Errors. The fields PostPath, CommandPath, SPath, BadPath and LineCount
' carry the current source and its failing reference between OpenSource, ChangePaths, FileExists
' and the rename panel, whose OK button patches that line. The load code reads univ.ini and the
' compiler INI file to pick the compiler mode and the last source, and skips itself once after a
' rename through Browsing.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmCompile
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set by Load_Language from the 40th and 41st lines after the :0231: marker of the language
    ''' file.
    ''' </summary>
    Public Msg36 As String
    Public Msg37 As String
    ''' <summary>
    ''' Status text shown in lblCompile while compiling. Write_Batchfile builds it from the current
    ''' lblCompile caption, a colon and the lowercased source path.
    ''' </summary>
    Public SaveSource As String
    ''' <summary>
    ''' CheckPath is the input of FindIllegalCharacters. BadCharacter and GoodPath are its outputs:
    ''' GoodPath is 1 for an accepted path and 0 once a period is found.
    ''' </summary>
    Public CheckPath As String
    Public BadCharacter As String
    Public GoodPath As Integer

    ''' <summary>
    ''' Full path of the selected source. OpenSource reads and rewrites it, ChangePaths takes its
    ''' drive and folder from it, cmdRenameOK_Click patches one of its lines, and
    ''' cmdRenameBrowse_Click derives the default .LIB name from it.
    ''' </summary>
    Private PostPath As String
    ''' <summary>
    ''' The current :LIBRARY= or :INCLUDE= line in upper case. ChangePaths replaces the part after
    ''' the nine-character directive with a resolved path.
    ''' </summary>
    Private CommandPath As String
    ''' <summary>
    ''' Set to 1 by ChangePaths or FileExists when a referenced file is missing. Callers reset it to
    ''' 0 before OpenSource and stop when it comes back as 1.
    ''' </summary>
    Private BadPath As Short
    ''' <summary>
    ''' Unchanged copy of the directive line that failed. It is shown in txtRename so the user can
    ''' edit it or browse for a replacement.
    ''' </summary>
    Private SPath As String
    ''' <summary>
    ''' Number of the line OpenSource last read. When OpenSource stops on a missing reference, this
    ''' is that directive's line, which cmdRenameOK_Click replaces.
    ''' </summary>
    Private LineCount As Integer
    Private ProCnt As Integer

    ''' <summary>
    ''' Both boxes are re-evaluated on every change, whichever one fired. A checked box enables its
    ''' text field with the window colour; an unchecked one disables it and greys it. The character
    ''' counter follows box 0 only.
    ''' </summary>
    Private Sub chkLicense_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLicense.CheckStateChanged
        Dim Index As Short = chkLicense.GetIndex(eventSender)
        If chkLicense(0).CheckState Then

            txtLicense(0).Enabled = True
            txtLicense(0).BackColor = System.Drawing.SystemColors.Window
            txtLicense(0).Refresh()

            txtCharactersLeft.Enabled = True
            lblCharactersLeft.Enabled = True

        Else
            txtLicense(0).Enabled = False
            txtLicense(0).BackColor = System.Drawing.SystemColors.Control
            txtLicense(0).Refresh()

            txtCharactersLeft.Enabled = False
            lblCharactersLeft.Enabled = False

        End If
        If chkLicense(1).CheckState Then

            txtLicense(1).Enabled = True
            txtLicense(1).BackColor = System.Drawing.SystemColors.Window
            txtLicense(1).Refresh()
        Else
            txtLicense(1).Enabled = False
            txtLicense(1).BackColor = System.Drawing.SystemColors.Control
            txtLicense(1).Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Resets both license options and their text, so the next opening starts with the license
    ''' fields empty and unchecked.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        chkLicense(0).CheckState = System.Windows.Forms.CheckState.Unchecked
        chkLicense(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        txtLicense(0).Text = ""
        txtLicense(1).Text = ""
        txtCharactersLeft.Text = ""
        txtFileName.Focus()
        ' Ends ShowDialog as Hide does under .NET; Mono needs the result set.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Lets the user choose a source through the open dialog, then lists every .SRC file in that
    ''' file's folder. A folder path containing a period is refused and the dialog opens again at
    ''' ST, so the loop ends only on an accepted folder or on Cancel.
    ''' </summary>
    Private Sub cmdDir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDir.Click

        Dim FullPath As String
        Dim FLen As Short
        Dim SnLen As Short
        Dim SPath As String
        FullPath = ""
ST:
        On Error GoTo ErrHandler
        'Set the initial path for the dialog window
        dlgCompileFileOpen.InitialDirectory = filList.Path
        ' The dialog starts in the current list folder with the *.SRC pattern as the name.
        ' ValidateNames is off so that pattern can stand in the name box.
        dlgCompileFileOpen.FileName = "*.SRC"
        dlgCompileFileOpen.ValidateNames = False
        dlgCompileFileOpen.ShowReadOnly = False
        If dlgCompileFileOpen.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        ' Forward slashes become backslashes so that the folder split below, and the later tests
        ' that look for a backslash, work.
        dlgCompileFileOpen.FileName = Replace(dlgCompileFileOpen.FileName, "/", "\")
        FullPath = dlgCompileFileOpen.FileName
        If FullPath = "" Then GoTo Try_Again
        ' The folder is the full name minus the bare file name, with the trailing backslash kept.
        ' For C:\jobs\part.src (16 characters) and part.src (8), the first 8 characters give
        ' C:\jobs\.
        FLen = Len(dlgCompileFileOpen.SafeFileName)
        SnLen = Len(dlgCompileFileOpen.FileName)
        SPath = VB.Left(dlgCompileFileOpen.FileName, SnLen - FLen)
        CheckPath = SPath
        GoodPath = 0
        Call FindIllegalCharacters()
        If GoodPath = 0 Then
            MsgBox("Illegal character " & Chr(34) & BadCharacter & Chr(34) & " found in compile path. Select another directory!", MsgBoxStyle.OkOnly, "Illegal Compile Path")
            ' Jumps back to before the dialog; the error handler is set again there as well.
            GoTo ST
        End If

        lblDir.Text = SPath
        lblDir.Refresh()
        txtFileName.Text = "*.SRC"
        txtFileName.Refresh()
        ' The list is rebuilt from the file system, so it shows only names matching *.SRC in the
        ' new folder.
        filList.Items.Clear()
        Dim di As System.IO.FileInfo
        For Each file As String In System.IO.Directory.GetFiles(SPath, "*.SRC")
            di = New System.IO.FileInfo(file)
            filList.Items.Add(di.Name)
        Next
        ' The name shown is the one picked in the dialog, so OK can be pressed straight away.
        txtFileName.Text = dlgCompileFileOpen.SafeFileName
Try_Again:
        Exit Sub
' Error 32755 ends the routine. Nothing follows the test, so every other error also ends it,
' without a message.
ErrHandler:  'User pressed Cancel button
        If Err.Number = 32755 Then Exit Sub
    End Sub
    ''' <summary>
    ''' Checks the selection, resolves the source's library references, writes the compiler input
    ''' and compiles, then reloads the form on the new source. Each failed check shows a message and
    ''' returns with the form still open; only the ExitThisLine path closes it with Cancel. The
    ''' order matters: the path must pass the period test before Dir is used, and OpenSource must
    ''' succeed before anything is compiled.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Dim FullPath As String
        Dim FLen As Short
        Dim LicenseStr As String
        Dim ErrStr As String
        Dim FileLen As Short

        Dim SaveFullPath As String
        Dim Drv As String
        Dim ResultDir As String
        Dim SnLen As Short
        Dim K As Short
        Dim SystemStr As String
        Dim FilePath As String
        Dim RetVal As Short
        Dim Msg9 As String
        Dim Msg1200 As String
        Dim LibPath, DirStr As String
        Dim Action As Short
        Dim PostDirectory, Msg8, Msg10, Msg11, Msg12, Msg13, Msg14, Msg15, Msg16, Msg17, KinName As String
        Dim KinDirectory, TestPath As String
        Dim fso As Object
        Dim CopyResult As Object
        ' A checked expiry box needs at least six characters, read as two-digit month, day and
        ' year. Val turns non-digits into 0, so letters fail the range tests. For 133120 the month
        ' is 13 and the entry is refused; 013220 passes the month but its day 32 is refused.
        If chkLicense(1).CheckState = 1 Then
            FLen = Len(txtLicense(1).Text)
            If FLen < 6 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
            If txtLicense(1).Text = "" Then GoTo SkipDateCheck
            Dim SMonth, SDay, SYear As String
            Dim N1, N2, N3 As Short
            SMonth = VB.Left(txtLicense(1).Text, 2)
            SDay = Mid(txtLicense(1).Text, 3, 2)
            SYear = Mid(txtLicense(1).Text, 5, 2)
            N1 = Val(SMonth)
            N2 = Val(SDay)
            N3 = Val(SYear)
            If N1 < 1 Or N1 > 12 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
            If N2 < 1 Or N2 > 31 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
            ' Years are two digits, and anything below 17 is refused. No check ties the day to the
            ' month.
            If N3 < 17 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
        End If
SkipDateCheck:

        ' Browsing is hidden and the license fields are locked while the checks run. Later
        ' failures show cmdDir again but leave the license fields disabled.
        cmdDir.Visible = False

        txtLicense(0).Enabled = False
        txtLicense(1).Enabled = False

        txtLicense(0).BackColor = System.Drawing.SystemColors.Control
        txtLicense(1).BackColor = System.Drawing.SystemColors.Control

        ' Save user selection in FullPath
        If VB.Right(lblDir.Text, 1) <> "\" Then
            ' Exactly one backslash joins folder and name: C:\jobs plus part.src and C:\jobs\ plus
            ' part.src both give C:\jobs\part.src. Left with the full length copies the whole
            ' label.
            FullPath = VB.Left(lblDir.Text, Len(lblDir.Text)) & "\" & txtFileName.Text
        Else
            FullPath = VB.Left(lblDir.Text, Len(lblDir.Text)) & txtFileName.Text
        End If
        ' The extension test ignores case. A name still holding the "*.SRC" pattern is rejected as
        ' no selection.

        ' Check that the file selection is of type "*.src"
        If (UCase(VB.Right(FullPath, 4)) <> ".SRC") Or (UCase(VB.Right(FullPath, 5)) = "*.SRC") Then
            MsgBox("No SRC file selected")
            cmdDir.Visible = True
            cmdDir.Refresh()
            Exit Sub
        End If

        'Check license data from frmCompile and frmCompile2.

        If PostLicenseSupport = 1 Then

            ' With license support on, an expiry of 1 to 5 characters is refused, as is any
            ' two-character pair equal to 00 at positions 1-2, 3-4 or 5-6.
            If chkLicense(1).CheckState <> 0 Then
                FLen = Len(txtLicense(1).Text)
                If FLen > 0 And FLen < 6 Then
                    MsgBox("License expiration date field can have either 0 or 6 numbers")
                    Exit Sub
                End If
                LicenseStr = VB.Left(txtLicense(1).Text, 2)
                If LicenseStr = "00" Then
                    MsgBox("Invalid expiration date")
                    Exit Sub
                End If
                LicenseStr = Mid(txtLicense(1).Text, 3, 2)
                If LicenseStr = "00" Then
                    MsgBox("Invalid expiration date")
                    Exit Sub
                End If
                LicenseStr = Mid(txtLicense(1).Text, 5, 2)
                If LicenseStr = "00" Then
                    MsgBox("Invalid expiration date")
                    Exit Sub
                End If
            End If
        End If

        ' The check box that chooses S or X in loadfile.spc is hidden once compiling begins.
        chkCWXpress.Visible = False

        'Does compiler target exist?
        ResultDir = ""
        ' Dir with the Directory attribute returns a non-empty name when CtlDirectory exists. A
        ' missing output folder is created on Yes; No ends the routine with the form open.
        ResultDir = Dir(CtlDirectory, FileAttribute.Directory)
        If ResultDir = "" Then
            ErrStr = Chr(13) & Chr(10) & Chr(13) & Chr(10) 'New Lines
            RetVal = MsgBox(CtlDirectory & ErrStr & CompileMsg(9) & ErrStr & CompileMsg(10) & ErrStr & CompileMsg(11), MsgBoxStyle.YesNo, CompileMsg(8))
            If RetVal = MsgBoxResult.Yes Then
                'Make the directory!
                MkDir(CtlDirectory)
            Else
                Exit Sub
            End If
        End If

        'Does the tool entity have an output filename file name greater than 64 characters excluding the extension?
        FileLen = Len(txtFileName.Text)
        ' The length tested is that of the whole text in txtFileName, extension included. Over 64
        ' characters gives the multi-line message built from CompileMsg(12) to CompileMsg(17).
        If FileLen > 64 Then
            MsgBox(CompileMsg(12) & " (" & txtFileName.Text & ") " & CompileMsg(13) & vbCrLf & vbCrLf & CompileMsg(14) & vbCrLf & "     1. " & CompileMsg(15) & vbCrLf & "     2. " & CompileMsg(16), MsgBoxStyle.Critical, CompileMsg(17))
            Exit Sub
        End If
        ' Only the exact lowercase pattern matches here; an uppercase pattern was already refused
        ' by the extension test.
        If txtFileName.Text = "*.src" Then GoTo ExitThisLine

        ' Does path contain illegal characters?
        GoodPath = 0
        ' Only the folder label is checked for periods. The file name, which has its .SRC
        ' extension, is not part of CheckPath.
        CheckPath = lblDir.Text

        Call FindIllegalCharacters()
        If GoodPath = 0 Then
            MsgBox("Illegal character " & Chr(34) & BadCharacter & Chr(34) & " found in compile path. Select another directory!", MsgBoxStyle.OkOnly, "Illegal Compile Path")
            cmdDir.Visible = True
            cmdDir.Enabled = True
            Exit Sub
        End If

        'Does the file to be compiled exist?
        ResultDir = ""
        ' Dir with the Directory attribute also returns ordinary files, so this finds the source
        ' file itself.
        ResultDir = Dir(FullPath, FileAttribute.Directory)
        If ResultDir = "" Then
            ErrStr = Chr(13) & Chr(10) & Chr(13) & Chr(10) 'New Lines
            MsgBox("File not found - " & FullPath & ErrStr & CompileMsg(16), MsgBoxStyle.Information, CompileMsg(2))
            cmdDir.Visible = True
            Exit Sub
        End If

        'Does a post processor exist??
        PostPath = FullPath

        'See if the post processor exists!
        FilePath = Dir(PostPath, FileAttribute.Normal)
        ' A second look with the Normal attribute. If it fails, the form closes with Cancel
        ' instead of showing a message.
        If FilePath = "" Then GoTo ExitThisLine

        ' OpenSource may rewrite the source on disk. On a missing reference it switches the form
        ' to the rename panel and sets BadPath, and this routine then returns so the user can
        ' correct that line.
        BadPath = 0

        'This function fills the array with lines from the post processor.
        Call OpenSource()
        'The calling program checks the value of BadPath to see what action to take.
        If BadPath = 1 Then Exit Sub

        ' From here, any run-time error raised in this routine, or passed up from a called routine
        ' that has no handler of its own, shows CompileMsg(7) with the source path.
        On Error GoTo ErrorFound

        ' FileLen is reused as a flag, set to 1 once a line starting with :SYSTEM= (matched in
        ' exactly that case) is found. A source without such a line is not compiled and gets
        ' CompileMsg(1).
        FileLen = 0
        FileOpen(1, FullPath, OpenMode.Input)
        Do While Not EOF(1)
            LicenseStr = LineInput(1)
            If VB.Left(LicenseStr, 8) = ":SYSTEM=" Then
                FileLen = 1
                Exit Do
            End If
        Loop
        FileClose(1)
        ' The working folder is set to the program folder before compiling, so relative names used
        ' during the compile resolve against it.
        ChDir(My.Application.Info.DirectoryPath)
        If FileLen = 1 Then  'Execute post processor
            Write_Batchfile()
            SnLen = Len(FullPath)
            ' The companion file has the source's name with its last three characters replaced:
            ' C:\jobs\part.src gives C:\jobs\part.kin. If it exists, Compile_Source runs,
            ' otherwise Compile_Source_No_Wait. After compiling, the file is copied into
            ' CtlDirectory.
            KinName = VB.Left(FullPath, SnLen - 3)
            KinName = KinName & "kin"
            TestPath = Dir(KinName, FileAttribute.Normal)
            KinDirectory = CtlDirectory & "\"
            If TestPath <> "" Then
                Compile_Source()
            Else
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Compile_Source_No_Wait()
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
            ' In DOS mode the error file is read right after the compile. In Windows mode the
            ' compile routines call Open_Errors themselves when the compile fails.
            If Compiler = "DOS" Then
                Call Open_Errors()
            End If
            ' The compiler INI file holds two lines, the fixed header and this source path. The
            ' load code reads the second line to reopen on this source.
            CompilerPath = FullPath
            FileOpen(1, CompilerINIPath, OpenMode.Output)
            PrintLine(1, CompilerFirstLine)
            PrintLine(1, CompilerPath)
            FileClose(1)
            If TestPath <> "" Then
                fso = CreateObject("Scripting.FileSystemObject")
                ' The third argument makes the copy overwrite any .kin of the same name already in
                ' CtlDirectory.
                CopyResult = fso.CopyFile(KinName, KinDirectory, True)
            End If

            Call Reload_Compiler()

            Exit Sub
        Else
            MsgBox(CompileMsg(1), MsgBoxStyle.Information, CompileMsg(2))
            GoTo ExitThisLine
        End If

ErrorFound:

        MsgBox(CompileMsg(7) & FullPath, MsgBoxStyle.Information, CompileMsg(2))
        Exit Sub
ExitThisLine:
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Offers a file dialog for the replacement reference shown in txtRename, choosing filter and
    ''' starting file by the last three characters of that text. For LIB the default is the source
    ''' name with a LIB extension, or the master MILL.LIB or LATHE.LIB when GenName names one. For
    ''' T32 and T99, Controller chooses the master MILL or LATHE file. The chosen path is placed
    ''' after the first nine characters of txtRename.
    ''' </summary>
    Private Sub cmdRenameBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRenameBrowse.Click

        Dim LibName, Newpath, GotName As String
        Dim PtLength As Integer
        Dim X As Object
        Dim Retried As Boolean
        GotName = ""
Reopen:
        On Error GoTo Dialog_Error
        Dim FileExt As String
        FileExt = UCase(VB.Right(txtRename.Text, 3))
        PtLength = Len(PostPath)
        dlgRenameOpen.Filter = ""
        dlgRenameOpen.InitialDirectory = ""
        dlgRenameOpen.DefaultExt = "LIB"
        If FileExt = "LIB" Then
            dlgRenameOpen.Filter = "Library Files (*.LIB)|*.LIB"
            ' For example, PostPath C:\jobs\part.src loses its last three characters and becomes
            ' C:\JOBS\PART.LIB.
            LibName = VB.Left(PostPath, PtLength - 3)
            LibName = UCase(LibName & "LIB")
            dlgRenameOpen.FileName = LibName
            dlgRenameOpen.InitialDirectory = LibName
            If GenName = "MILL.LIB" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                LibName = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.LIB")
                dlgRenameOpen.FileName = LibName
            End If
            If GenName = "LATHE.LIB" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                LibName = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.LIB")
                dlgRenameOpen.FileName = LibName
            End If
        End If
        If FileExt = "T32" Then
            ' Two Controller values choose the LATHE tool file; every other value chooses MILL.
            ' The T99 branch below uses the same rule.
            If Controller <> "FANUCT" And Controller <> "OKUMAL" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                LibName = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.T32")
            Else
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                LibName = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.T32")
            End If
            dlgRenameOpen.DefaultExt = "T32"
            dlgRenameOpen.Filter = "Tool Files (*.T32)|*.T32"
            dlgRenameOpen.FileName = LibName
        End If
        If FileExt = "T99" Then
            If Controller <> "FANUCT" And Controller <> "OKUMAL" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                LibName = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.T99")
            Else
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                LibName = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.T99")
            End If
            dlgRenameOpen.DefaultExt = "T99"
            dlgRenameOpen.Filter = "Tool Files (*.T99)|*.T99"
            dlgRenameOpen.FileName = LibName
        End If
        dlgRenameOpen.FilterIndex = 1
        If dlgRenameOpen.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        dlgRenameOpen.FileName = Replace(dlgRenameOpen.FileName, "/", "\")
        GotName = dlgRenameOpen.FileName
        If GotName <> "" Then
            ' The first nine characters are :LIBRARY= or :INCLUDE=, both nine long, so the
            ' directive is kept and only the path changes. Browsing = 1 makes the next load skip
            ' its setup.
            Newpath = VB.Left(txtRename.Text, 9)
            txtRename.Text = UCase(Newpath & GotName)
            txtRename.Refresh()
            Browsing = 1
        End If
        X = GotName
        Exit Sub
Dialog_Error:
        ' Error 32755 is the cancel error of the old common dialog. Any other error runs the
        ' routine again from Reopen once.
        If Err.Number = 32755 Or Retried Then Exit Sub
        ' Retried allows only one retry; a second failure ends the routine. The handler set again
        ' at Reopen replaces the Resume Next set here.
        Retried = True
        On Error GoTo 0
        On Error Resume Next
        Resume Reopen
    End Sub
    ''' <summary>
    ''' Leaves the source unchanged and brings back the file selection controls that ChangePaths or
    ''' FileExists hid. The license frame returns only when license support is on.
    ''' </summary>
    Private Sub cmdRenameCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRenameCancel.Click
        lblRename.Visible = False
        lblRename2.Visible = False
        txtRename.Visible = False
        cmdRenameOK.Visible = False
        cmdRenameCancel.Visible = False
        cmdRenameBrowse.Visible = False
        filList.Visible = True
        cmdOK.Visible = True
        cmdCancel.Visible = True

        If PostLicenseSupport = 1 Then
            fraLicense.Visible = True
        End If

        lblFile.Visible = True
        lblFiles.Visible = True
        txtFileName.Visible = True
        lblFolder.Visible = True
        lblDir.Visible = True
    End Sub
    ''' <summary>
    ''' Rewrites the source with the line numbered LineCount replaced by txtRename, then restores
    ''' the selection panel. No compile starts here; OK must be pressed again, which runs OpenSource
    ''' over the edited file.
    ''' </summary>
    Private Sub cmdRenameOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRenameOK.Click
        Dim SaveFileOpen, LineIn As String
        Dim LineCnt As Integer
        ' Holds up to 10000 lines, starting at index 1. It is cleared first so unused slots stay
        ' empty and are skipped on output.
        Dim Parts(10000) As String
        Browsing = 1
        For LineCnt = 1 To 10000
            Parts(LineCnt) = ""
        Next
        SaveFileOpen = PostPath
        LineCnt = 1
        FileOpen(1, SaveFileOpen, OpenMode.Input)
        While Not EOF(1)
            LineIn = LineInput(1)
            Parts(LineCnt) = LineIn

            ' LineCount is the directive line OpenSource stopped on, so only that line gets the
            ' edited text.
            If LineCount = LineCnt Then Parts(LineCnt) = txtRename.Text

            LineCnt = LineCnt + 1
        End While

        FileClose(1)

        FileOpen(1, SaveFileOpen, OpenMode.Output)
        ' Empty entries are not written, so blank lines of the source disappear on this rewrite.
        ' OpenSource, by contrast, keeps a blank line after *START COMMENTS.
        For LineCnt = 1 To 10000
            If Parts(LineCnt) <> "" Then PrintLine(1, Parts(LineCnt))
        Next
        FileClose(1)
        lblRename.Visible = False
        lblRename2.Visible = False
        txtRename.Visible = False
        cmdRenameOK.Visible = False
        cmdRenameCancel.Visible = False
        cmdRenameBrowse.Visible = False
        filList.Visible = True
        cmdOK.Visible = True
        cmdCancel.Visible = True

        If PostLicenseSupport = 1 Then
            fraLicense.Visible = True
        End If

        lblFile.Visible = True
        lblFiles.Visible = True
        txtFileName.Visible = True
        lblFolder.Visible = True
        lblDir.Visible = True
    End Sub
    Private Sub dirList_Change()
    End Sub
    Private Sub dirList_LostFocus()
    End Sub
    Private Sub drvList_Change()

        On Error GoTo ErrHandler
        Exit Sub
ErrHandler:
        If Err.Number = 68 Then MsgBox("Drive not available!")
        Err.Clear()
    End Sub

    Private Sub drvList_LostFocus()
    End Sub

    ''' <summary>
    ''' filList reports the selected name, which cmdOK_Click later joins with lblDir.
    ''' </summary>
    Private Sub filList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.SelectedIndexChanged
        txtFileName.Text = filList.FileName
    End Sub
    ''' <summary>
    ''' Runs the same sequence as cmdOK_Click for a double-clicked file, without the .SRC extension
    ''' test and without reloading the form at the end; it resets the cursor instead.
    ''' </summary>
    Private Sub filList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.DoubleClick
        Dim FullPath As String
        Dim FLen As Short
        Dim LicenseStr As String
        Dim ErrStr As String
        Dim FileLen As Short
        Dim SaveFullPath As String
        Dim Drv As String
        Dim ResultDir As String
        Dim SnLen As Short
        Dim K As Short
        Dim SystemStr As String
        Dim FilePath As String
        Dim RetVal As Short
        Dim Msg9 As String
        Dim Msg1200 As String
        Dim LibPath As String
        Dim Action As Short
        Dim PostDirectory, Msg8, Msg10, Msg11, Msg12, Msg13, Msg14, Msg15, Msg16, Msg17, KinName As String
        Dim KinDirectory, TestPath As String
        Dim fso As Object
        Dim CopyResult As Object
        If chkLicense(1).CheckState = 1 Then
            FLen = Len(txtLicense(1).Text)
            If FLen < 6 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
            If txtLicense(1).Text = "" Then GoTo SkipDateCheck
            Dim SMonth, SDay, SYear As String
            Dim N1, N2, N3 As Short
            SMonth = VB.Left(txtLicense(1).Text, 2)
            SDay = Mid(txtLicense(1).Text, 3, 2)
            SYear = Mid(txtLicense(1).Text, 5, 2)
            N1 = Val(SMonth)
            N2 = Val(SDay)
            N3 = Val(SYear)
            If N1 < 1 Or N1 > 12 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
            If N2 < 1 Or N2 > 31 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
            If N3 < 17 Then
                MsgBox("Invalid Date - Please enter a valid Date")
                Exit Sub
            End If
        End If
SkipDateCheck:

        cmdDir.Visible = False

        txtLicense(0).Enabled = False
        txtLicense(1).Enabled = False

        txtLicense(0).BackColor = System.Drawing.SystemColors.Control
        txtLicense(1).BackColor = System.Drawing.SystemColors.Control

        ' Save user selection in FullPath

        FullPath = VB.Left(lblDir.Text, Len(lblDir.Text)) & txtFileName.Text

        If VB.Right(lblDir.Text, 1) <> "\" Then
            FullPath = VB.Left(lblDir.Text, Len(lblDir.Text)) & "\" & txtFileName.Text
        Else
            FullPath = VB.Left(lblDir.Text, Len(lblDir.Text)) & txtFileName.Text
        End If

        If PostLicenseSupport = 1 Then

            If chkLicense(1).CheckState <> 0 Then
                FLen = Len(txtLicense(1).Text)
                If FLen > 0 And FLen < 6 Then
                    MsgBox("License expiration date field can have either 0 or 6 numbers")
                    Exit Sub
                End If
                LicenseStr = VB.Left(txtLicense(1).Text, 2)
                If LicenseStr = "00" Then
                    MsgBox("Invalid expiration date")
                    Exit Sub
                End If
                LicenseStr = Mid(txtLicense(1).Text, 3, 2)
                If LicenseStr = "00" Then
                    MsgBox("Invalid expiration date")
                    Exit Sub
                End If
                LicenseStr = Mid(txtLicense(1).Text, 5, 2)
                If LicenseStr = "00" Then
                    MsgBox("Invalid expiration date")
                    Exit Sub
                End If
            End If
        End If

        chkCWXpress.Visible = False

        'Does compiler target exist?
        ResultDir = ""
        ResultDir = Dir(CtlDirectory, FileAttribute.Directory)
        If ResultDir = "" Then
            ErrStr = Chr(13) & Chr(10) & Chr(13) & Chr(10) 'New Lines
            RetVal = MsgBox(CtlDirectory & ErrStr & CompileMsg(9) & ErrStr & CompileMsg(10) & ErrStr & CompileMsg(11), MsgBoxStyle.YesNo, CompileMsg(8))
            If RetVal = MsgBoxResult.Yes Then
                'Make the directory!
                MkDir(CtlDirectory)
            Else
                Exit Sub
            End If
        End If

        'Does the tool entity have an output filename file name greater than 64 characters excluding the extension?
        FileLen = Len(txtFileName.Text)
        If FileLen > 64 Then
            MsgBox(CompileMsg(12) & " (" & txtFileName.Text & ") " & CompileMsg(13) & vbCrLf & vbCrLf & CompileMsg(14) & vbCrLf & "     1. " & CompileMsg(15) & vbCrLf & "     2. " & CompileMsg(16), MsgBoxStyle.Critical, CompileMsg(17))
            Exit Sub
        End If
        ' As in cmdOK_Click, only the lowercase pattern closes the form here. With no extension
        ' test on this path, any other name goes on to the folder and file checks.
        If txtFileName.Text = "*.src" Then GoTo ExitThisLine

        ' Does path contain illegal characters?
        GoodPath = 0
        CheckPath = lblDir.Text

        Call FindIllegalCharacters()
        If GoodPath = 0 Then
            MsgBox("Illegal character " & Chr(34) & BadCharacter & Chr(34) & " found in compile path. Select another directory!", MsgBoxStyle.OkOnly, "Illegal Compile Path")
            cmdDir.Visible = True
            cmdDir.Enabled = True
            Exit Sub
        End If

        'Does the file to be compiled exist?
        ResultDir = ""
        ResultDir = Dir(FullPath, FileAttribute.Directory)
        If ResultDir = "" Then
            ErrStr = Chr(13) & Chr(10) & Chr(13) & Chr(10) 'New Lines
            MsgBox("File not found - " & FullPath & ErrStr & CompileMsg(16), MsgBoxStyle.Information, CompileMsg(2))
            cmdDir.Visible = True
            Exit Sub
        End If

        'Does a post processor exist??
        PostPath = FullPath

        'See if the post processor exists!
        FilePath = Dir(PostPath, FileAttribute.Normal)
        If FilePath = "" Then GoTo ExitThisLine

        BadPath = 0

        'This function fills the array with lines from the post processor.
        Call OpenSource()
        'The calling program checks the value of BadPath to see what action to take.
        If BadPath = 1 Then Exit Sub

        On Error GoTo ErrorFound

        FileLen = 0
        FileOpen(1, FullPath, OpenMode.Input)
        Do While Not EOF(1)
            LicenseStr = LineInput(1)
            If VB.Left(LicenseStr, 8) = ":SYSTEM=" Then
                FileLen = 1
                Exit Do
            End If
        Loop
        FileClose(1)
        ChDir(My.Application.Info.DirectoryPath)
        If FileLen = 1 Then  'Execute post processor
            Write_Batchfile()
            SnLen = Len(FullPath)
            KinName = VB.Left(FullPath, SnLen - 3)
            KinName = KinName & "kin"
            TestPath = Dir(KinName, FileAttribute.Normal)
            KinDirectory = CtlDirectory & "\"
            If TestPath <> "" Then
                Compile_Source()
            Else
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Compile_Source_No_Wait()
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If
            If Compiler = "DOS" Then
                Call Open_Errors()
            End If
            CompilerPath = FullPath
            FileOpen(1, CompilerINIPath, OpenMode.Output)
            PrintLine(1, CompilerFirstLine)
            PrintLine(1, CompilerPath)
            FileClose(1)
            If TestPath <> "" Then
                fso = CreateObject("Scripting.FileSystemObject")
                CopyResult = fso.CopyFile(KinName, KinDirectory, True)
            End If
            ' The cursor is reset here because this path does not call Reload_Compiler.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Exit Sub
        Else
            MsgBox(CompileMsg(1), MsgBoxStyle.Information, CompileMsg(2))
            GoTo ExitThisLine
        End If

ErrorFound:

        MsgBox(CompileMsg(7) & FullPath, MsgBoxStyle.Information, CompileMsg(2))
        Exit Sub
ExitThisLine:
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
    Private Sub frmCompile_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
    End Sub
    Private Sub frmCompile_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.GotFocus
    End Sub
    ''' <summary>
    ''' Sets up the form only when Browsing is 0; otherwise it just clears Browsing so the next load
    ''' runs in full. Setup loads the univ.ini settings and shows the selection and license
    ''' controls. It reopens on the source named in the compiler INI file if that file still exists,
    ''' and on the templates folder otherwise.
    ''' </summary>
    Private Sub frmCompile_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim CurPath As String
        Dim LenPath As Short
        Dim Msg34 As String
        ' License support is switched on unconditionally, so every PostLicenseSupport test in this
        ' form takes its enabled branch after a load.
        PostLicenseSupport = 1
        HelpButton = False
        CompilerFirstLine = "* Quick Compiler files"
        If Browsing = 0 Then
            Dim k As Short
            Dim CompleteCurPath As String
            Dim Drv As String
            Dim ResultDir As String
            Dim SnLen As Short
            Dim LibPath As String
            Dim SystemStr As String
            Dim CurDir As String
            Dim CompDir As String
            Dim FilePos As Short
            Dim SourcePath As String
            Dim SaveFullPath As String
            Dim LennSaveFullPath As Short
            Dim FilePath As String
            Dim PostDirectoryEx As String
            Dim LikePostDirectoryExPath As String
            Dim CntPath As Short
            Dim ErrorFileOpen As String
            Dim k34 As Object
            CurPath = My.Application.Info.DirectoryPath
            ErrorFileOpen = My.Application.Info.DirectoryPath & "\millsourcetemplates\errors.txt"
            ' A leftover errors.txt in the templates folder is deleted, but only if its first line
            ' can be read. Otherwise the error jumps to the label and the file stays.
            On Error GoTo Compile_CheckPoint_Charlie
            FileOpen(1, ErrorFileOpen, OpenMode.Input)
            k34 = LineInput(1)
            FileClose(1)
            Kill(My.Application.Info.DirectoryPath & "\millsourcetemplates\errors.txt")
Compile_CheckPoint_Charlie:

            ' Sets CtlDirectory, MasterATRDirectory and Compiler before anything below uses them.
            Call LoadINIFile()

            filList.Visible = True
            cmdOK.Visible = True
            cmdCancel.Visible = True

            If PostLicenseSupport = 1 Then

                fraLicense.Visible = True
                txtLicense(0).Enabled = False
                txtLicense(1).Enabled = False
                txtLicense(0).BackColor = System.Drawing.SystemColors.Control
                txtLicense(1).BackColor = System.Drawing.SystemColors.Control
                txtCharactersLeft.Enabled = False
                lblCharactersLeft.Enabled = False

            End If

            lblFile.Visible = True
            lblFiles.Visible = True
            txtFileName.Visible = True
            lblFolder.Visible = True
            cmdDir.Visible = True
            lblDir.Visible = True
            lblDir.Text = My.Application.Info.DirectoryPath & "\millsourcetemplates"
            dlgCompileFileOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\millsourcetemplates"
            lblCompile.Visible = False
            filList.Refresh()
            chkCWXpress.Visible = False
            chkCWXpress.CheckState = 0
            CompleteCurPath = My.Application.Info.DirectoryPath
            CompilerINIPath = My.Application.Info.DirectoryPath & "\cydarel_compiler.ini"
            ' Only the second line matters; the first is the header written from
            ' CompilerFirstLine.
            FileOpen(1, CompilerINIPath, OpenMode.Input)
            Msg34 = LineInput(1)
            Msg34 = LineInput(1)
            CompilerPath = Msg34
            ' The second line of cydarel_compiler.ini holds the last compiled source, or "No File". A
            ' path whose file no longer exists is cleared, and the default folder and pattern are
            ' used instead.
            If Msg34 <> ("No File") Then
                Path = Msg34
            End If
            FileClose(1)
            Dim FindPath As String
            Dim TestPath As String
            FindPath = ""
            ' With No File, Path keeps the value it held before, and that value is checked the
            ' same way.
            If Path <> "" Then
                FindPath = Dir(Path, FileAttribute.Normal)
                If FindPath = "" Then Path = ""
            End If
            If Path = "" Then
                ' With no earlier source, the name box shows the list's pattern and the list opens
                ' on the templates folder.
                txtFileName.Text = filList.Pattern
                filList.Path = CurPath & "\millsourcetemplates"
            Else
                ' Splits Path at its last backslash by trying ever shorter prefixes. For
                ' C:\jobs\part.src (16 characters), the prefix first ends in a backslash at k = 8.
                ' That gives txtFileName part.src and filList.Path C:\jobs, without the trailing
                ' backslash.
                LenPath = Len(Path)
                For k = 1 To LenPath
                    TestPath = VB.Left(Path, LenPath - k)
                    If VB.Right(TestPath, 1) = "\" Then
                        txtFileName.Text = VB.Right(Path, k)
                        LenPath = Len(TestPath)
                        filList.Path = VB.Left(TestPath, LenPath - 1)
                        Exit For
                    End If
                Next k
                ' lblDir gets the folder without its trailing backslash; cmdOK_Click adds one when
                ' joining.
                lblDir.Text = filList.Path
            End If

            Load_Language()

            ' This replaces the translated folder caption that Load_Language just set.
            lblFolder.Text = "Folder:"
            txtFileName.Focus()
            lblRename.Visible = False
            lblRename2.Visible = False
            txtRename.Visible = False
            cmdRenameOK.Visible = False
            cmdRenameCancel.Visible = False
            cmdRenameBrowse.Visible = False
            Exit Sub
        Else
            Browsing = 0
        End If
    End Sub
    ''' <summary>
    ''' Fills captions and the CompileMsg table from the language file chosen by Preferences. It
    ''' looks for the marker lines :0231:, :0454:, :0513: and :0600: and reads fixed offsets after
    ''' each, taking the text from character 15 on. The error handler stays active while reading, so
    ''' a short line or an early end of file stops loading with the file closed and keeps whatever
    ''' was set so far.
    ''' </summary>
    Public Sub Load_Language()
        Dim LineLen As Short
        Dim LenNums As Short
        Dim LanguageFile As String
        Dim Language As String
        Dim TempStr As String
        Dim SkipOne As Short
        Dim LineLenx As Short
        Dim LNums As Short
        Dim LineLeny As Short
LoadData:
        LanguageFile = ""
        TempStr = ":0231:"
        Select Case Preferences
            Case "English"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
            Case "German"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
            Case "French"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
            Case "Italian"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
            Case "Spanish"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
            Case "Finnish"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
            Case "Swedish"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
            Case "Norwegian"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
            Case "Chinese"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
            Case "Japanese"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
            Case "Korean"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
            Case "Turkish"
                LanguageFile = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
        End Select
        On Error GoTo Compile_CheckPoint_Bravo
        ' Any failure to open goes to the handler, which closes channel 1 and returns with the
        ' captions unchanged. This includes the empty name left by an unknown preference.
        FileOpen(1, LanguageFile, OpenMode.Input)
        GoTo SkipNext
Compile_CheckPoint_Bravo:
        FileClose(1)
        Exit Sub
SkipNext:
        While Not EOF(1)
            Language = LineInput(1)
            If VB.Left(Language, 6) = TempStr Then
                LineLen = Len(Language)
                ' The Cancel caption is fixed text, not read from the file.
                cmdCancel.Text = "Close"
                Language = LineInput(1)
                LineLen = Len(Language)
                Language = LineInput(1)
                LineLen = Len(Language)
                ' Right with the length minus 14 equals Mid from 15: for a 20-character line it
                ' returns the last 6 characters.
                cmdOK.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                LineLen = Len(Language)
                lblFolder.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                LineLen = Len(Language)
                Language = LineInput(1)
                LineLen = Len(Language)
                lblFile.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                LineLen = Len(Language)
                Me.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                Language = LineInput(1)
                LineLen = Len(Language)
                Msg36 = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                LineLen = Len(Language)
                Msg37 = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                LineLen = Len(Language)
                lblCompile.Text = VB.Right(Language, LineLen - 14)
                ' Skips ahead to the :0454: marker; the block after it starts with the marker line
                ' itself.
                While Not EOF(1)
                    Language = LineInput(1)
                    If VB.Left(Language, 6) = ":0454:" Then Exit While
                End While
                ' The :0454: marker line is itself CompileMsg(1); the six lines after it give
                ' messages 2 to 7.
                CompileMsg(1) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(2) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(3) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(4) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(5) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(6) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(7) = Mid(Language, 15)
                While Not EOF(1)
                    Language = LineInput(1)
                    If VB.Left(Language, 6) = ":0513:" Then Exit While
                End While
                ' The :0513: marker line and the three after it give the rename panel captions,
                ' and the next four lines give CompileMsg(8) to CompileMsg(11).
                LineLen = Len(Language)
                cmdRenameOK.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                LineLen = Len(Language)
                cmdRenameCancel.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                LineLen = Len(Language)
                lblRename2.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                LineLen = Len(Language)
                lblRename.Text = VB.Right(Language, LineLen - 14)
                Language = LineInput(1)
                CompileMsg(8) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(9) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(10) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(11) = Mid(Language, 15)
                While Not EOF(1)
                    Language = LineInput(1)
                    If VB.Left(Language, 6) = ":0600:" Then Exit While
                End While
                LineLen = Len(Language)
                ' The :0600: marker line gives CompileMsg(12), and the five lines after it give
                ' messages 13 to 17, which make up the file-name length message.
                CompileMsg(12) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(13) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(14) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(15) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(16) = Mid(Language, 15)
                Language = LineInput(1)
                CompileMsg(17) = Mid(Language, 15)
                FileClose(1) : Exit Sub
            End If
        End While
        FileClose(1)
    End Sub
    ''' <summary>
    ''' Clears the license choices on close so they do not carry over to the next opening.
    ''' </summary>
    Private Sub frmCompile_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If PostLicenseSupport = 1 Then
            chkLicense(0).CheckState = 0
            chkLicense(1).CheckState = 0
            txtLicense(0).Text = ""
            txtLicense(1).Text = ""
            txtCharactersLeft.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs the progress bar on each tick while the timer is on. Counting from TInt 0, tick 1
    ''' resets the bar to 0 of 50, and tick 15 shows SaveSource and resets the step counter. After
    ''' that every 25th tick adds one step, at ticks 40, 65 and so on up to 1190, 47 steps in all.
    ''' Tick 1200 reads the errors, hides the bar and stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        TInt = TInt + 1
        TSInt = TSInt + 1
        If TInt = 1 Then
            ProBar1.Value = 0
            ProBar1.Maximum = 50
            ProBar1.Visible = True
        End If
        If TSInt = 25 Then
            If ProBar1.Value < 51 Then ProBar1.Value = ProBar1.Value + 1
            TSInt = 0
        End If
        If TInt = 15 Then
            lblCompile.Text = SaveSource
            lblCompile.Visible = True
            lblCompile.Refresh()
            TSInt = 0
        End If
        If TInt = 1200 Then
            Call Open_Errors()
            ProBar1.Value = 0
            ProBar1.Visible = False
            TInt = 0
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole name on entry so that typing replaces it.
    ''' </summary>
    Private Sub txtFileName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFileName.Enter
        txtFileName.SelectionStart = 0
        txtFileName.SelectionLength = Len(txtFileName.Text)
    End Sub
    ''' <summary>
    ''' Writes the compile input for the current Compiler mode: comp.bat for DOS, loadfile.spc for
    ''' Windows. It first sets SaveSource and checks that the source can be opened; if not, the form
    ''' closes with Cancel. A failure while writing shows CompileMsg(7) with the name of the file
    ''' that could not be written.
    ''' </summary>
    Public Sub Write_Batchfile()
        Dim fso As Object
        Dim FullPath As String
        If VB.Right(lblDir.Text, 1) <> "\" Then
            FullPath = VB.Left(lblDir.Text, Len(lblDir.Text)) & "\" & txtFileName.Text
        Else
            FullPath = VB.Left(lblDir.Text, Len(lblDir.Text)) & txtFileName.Text
        End If
        ' For example, caption X and C:\Jobs\Part.SRC give X: c:\jobs\part.src.
        SaveSource = LCase(FullPath)
        SaveSource = lblCompile.Text & ": " & SaveSource
        On Error GoTo Go_Home
        ' Opening and closing the source only proves it is readable before anything is written.
        FileOpen(1, FullPath, OpenMode.Input)
        FileClose(1)
        On Error GoTo Compile_CheckPoint_Alpha
        If Compiler = "DOS" Then
            FileOpen(1, My.Application.Info.DirectoryPath & "\comp.bat", OpenMode.Output)
            ' Left with length 0 is an empty string, so the batch starts with a blank line. The
            ' compiler command's output goes to errors.txt in the program folder, whose lines
            ' Open_Errors later counts.
            PrintLine(1, VB.Left(FullPath, 0))
            PrintLine(1, My.Application.Info.DirectoryPath & "\winmake.exe " & txtFileName.Text & " " & MasterATRDirectory & " " & CtlDirectory & " > " & My.Application.Info.DirectoryPath & "\errors.txt")
            PrintLine(1, "del *.rep")
            PrintLine(1, "echo off")
            PrintLine(1, "cls")
            FileClose(1)
            Exit Sub
        End If
        ' Two spellings of a path ending in \master\master.atr, which differ only in case, are
        ' mapped to master.atr in MasterLibraryFiles; other spellings stay as they are. 18 is the
        ' length of that ending.
        If MasterATRDirectory <> "Default" Then
            If VB.Right(MasterATRDirectory, 18) = "\master\master.atr" Then
                MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
            End If
        End If
        If MasterATRDirectory <> "Default" Then
            If VB.Right(MasterATRDirectory, 18) = "\Master\master.atr" Then
                MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
            End If
        End If
        If Compiler = "Windows" Then
            ' loadfile.spc has a fixed order: source, ATR path, CtlDirectory, S or X by the state
            ' of the check box hidden in cmdOK_Click, the program folder, then the license lines.
            If MasterATRDirectory = "Default" Then MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
            FileOpen(1, My.Application.Info.DirectoryPath & "\loadfile.spc", OpenMode.Output)
            PrintLine(1, FullPath)
            PrintLine(1, MasterATRDirectory)
            PrintLine(1, CtlDirectory)
            If chkCWXpress.CheckState = 0 Then
                PrintLine(1, "S")
            Else
                PrintLine(1, "X")
            End If
            PrintLine(1, My.Application.Info.DirectoryPath)
            ' When either license box is checked, both lines are written, with an empty line for
            ' the unchecked one, so the expiry is always the seventh line. With neither box
            ' checked, no license lines are written.
            If PostLicenseSupport = 1 Then
                If chkLicense(0).CheckState <> 0 Then
                    PrintLine(1, txtLicense(0).Text)
                Else
                    If chkLicense(1).CheckState <> 0 Then PrintLine(1, "")
                End If
                If chkLicense(1).CheckState <> 0 Then
                    PrintLine(1, txtLicense(1).Text)
                Else
                    If chkLicense(0).CheckState <> 0 Then PrintLine(1, "")
                End If
            End If
            FileClose(1) : Exit Sub
        End If
        Exit Sub
Compile_CheckPoint_Alpha:
        If Compiler = "DOS" Then MsgBox(CompileMsg(7) & My.Application.Info.DirectoryPath & "\comp.bat", MsgBoxStyle.Information, CompileMsg(2))
        If Compiler = "Windows" Then MsgBox(CompileMsg(7) & My.Application.Info.DirectoryPath & "\loadfile.spc", MsgBoxStyle.Information, CompileMsg(2))
        Exit Sub
' The source could not be opened: the form closes with Cancel and no input file is written.
Go_Home:
        FileClose(1)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Switches the form to its compile display. In Windows mode it calls Compile_Post: a result of
    ''' 1 shows CompileMsg(4), and any other result reads loadfile.err through Open_Errors.
    ''' </summary>
    Public Sub Compile_Source()
        Dim success As Short
        Dim TemtNumStr As String
        Dim DoneUp As String
        Dim CLen As Short
        Dim CmpStr As String
        Dim FileLen As Short
        Dim LicenseStr As String
        Dim ErrStr As String
        Dim SaveFullPath As String
        Dim Drv As String
        Dim ResultDir As String
        Dim SnLen As Short
        Dim K As Short
        Dim SystemStr As String
        Dim FilePath As String
        Dim RetVal As Object
        Dim Msg9 As String
        Dim Msg1200 As String
        Dim LibPath As String
        Dim Action As Short
        Dim PostDirectory, Msg8, Msg10, Msg11, Msg12, Msg13, Msg14, Msg15, Msg16, Msg17, KinName As String
        Dim KinDirectory, TestPath As String
        Dim fso As Object
        Dim comdlg As Object
        Dim BatPath As String
        Dim NeedVisio As Short
        Dim NeedGL As Short
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' The selection and license controls are hidden so they cannot be used while compiling.
        filList.Visible = False
        cmdOK.Visible = False
        cmdCancel.Visible = False

        fraLicense.Visible = False

        lblFile.Visible = False
        lblFiles.Visible = False
        txtFileName.Visible = False
        lblFolder.Visible = False
        lblDir.Visible = False
        lblCompile.Text = SaveSource
        lblCompile.Visible = True
        lblCompile.Refresh()
        If Compiler = "DOS" Then
            If TestDirectory = "" Then
                BatPath = My.Application.Info.DirectoryPath & "\comp.bat"
            Else
                BatPath = TestDirectory & "\comp.bat"
            End If
        End If
        If Compiler = "Windows" Then
            success = Compile_Post()
            If success <> 1 Then GoTo ErrorFound
            MsgBox(CompileMsg(4), MsgBoxStyle.Information, CompileMsg(2))
        End If
        Exit Sub
ErrorFound:
        lblCompile.Text = SaveSource
        lblCompile.Visible = True
        lblCompile.Refresh()
        Call Open_Errors()
    End Sub

    ''' <summary>
    ''' Counts the lines of the mode's error file, errors.txt for DOS or loadfile.err for Windows.
    ''' More than one line means errors: the form hides and the user may open the file in Notepad.
    ''' Zero or one line shows CompileMsg(6). Both modes end with the form hidden and DialogResult
    ''' Cancel.
    ''' </summary>
    Public Sub Open_Errors()
        Dim Temp, Temp1 As Object
        Dim PrgPath As String
        Dim ErrLen As Short
        Dim ErrX As Short
        Dim LineIn As String
        Dim k As Short
        Dim DoneUp As String
        Dim SnLen As Short
        Dim CmpStr As String
        Dim Answer, Action As Short
        Dim DirStr, filedir, MasterATR, CtlDir As String
        ErrX = 0
        On Error GoTo Compile_CheckPoint_Delta
        If Compiler = "DOS" Then
            FileOpen(1, My.Application.Info.DirectoryPath & "\errors.txt", OpenMode.Input)
            While Not EOF(1)
                LineIn = LineInput(1)
                ErrX = ErrX + 1
            End While
            FileClose(1)
            If ErrX > 1 Then
                Me.Hide()
                Answer = MsgBox(CompileMsg(5), MsgBoxStyle.YesNo, CompileMsg(2))
                If Answer = MsgBoxResult.Yes Then
                    ' GetWindowsDirectory fills the 255-space buffer with the folder and a
                    ' terminating null; RTrim drops the spaces and Left drops the null. For
                    ' example, C:\Windows, a null and spaces become 11 characters, then
                    ' C:\Windows.
                    DoneUp = Space(255)
                    k = GetWindowsDirectory(DoneUp, Len(DoneUp))
                    DoneUp = RTrim(DoneUp)
                    ErrLen = Len(DoneUp)
                    CmpStr = VB.Left(DoneUp, ErrLen - 1)
                    CmpStr = CmpStr & "\notepad.exe " & My.Application.Info.DirectoryPath & "\errors.txt"
                    ' Shell starts Notepad in a normal window and does not wait for it.
                    Temp = Shell(CmpStr, 1)
                End If
            Else
                Me.Hide()
                MsgBox(CompileMsg(6), MsgBoxStyle.Information, CompileMsg(3))
            End If
        End If
        If Compiler = "Windows" Then
            FileOpen(1, My.Application.Info.DirectoryPath & "\loadfile.err", OpenMode.Input)
            While Not EOF(1)
                LineIn = LineInput(1)
                ErrX = ErrX + 1
            End While
            FileClose(1)
            ' The Windows branch clears both license choices whether or not errors were found.
            If ErrX > 1 Then
                chkLicense(0).CheckState = 0
                chkLicense(1).CheckState = 0
                txtLicense(0).Text = ""
                txtLicense(1).Text = ""
                Me.Hide()
                Answer = MsgBox(CompileMsg(5), MsgBoxStyle.YesNo, CompileMsg(2))
                If Answer = MsgBoxResult.Yes Then
                    DoneUp = Space(255)
                    k = GetWindowsDirectory(DoneUp, Len(DoneUp))
                    DoneUp = RTrim(DoneUp)
                    ErrLen = Len(DoneUp)
                    CmpStr = VB.Left(DoneUp, ErrLen - 1)
                    CmpStr = CmpStr & "\notepad.exe " & My.Application.Info.DirectoryPath & "\loadfile.err"
                    Temp = Shell(CmpStr, 1)
                End If
            Else
                Me.Hide()
                chkLicense(0).CheckState = 0
                chkLicense(1).CheckState = 0
                txtLicense(0).Text = ""
                txtLicense(1).Text = ""
                MsgBox(CompileMsg(6), MsgBoxStyle.Information, CompileMsg(3))
            End If
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
        Exit Sub
' A missing or unreadable error file shows CompileMsg(7) with its path, and the check then
' ends with the file closed and the form hidden.
Compile_CheckPoint_Delta:
        If Compiler = "DOS" Then MsgBox(CompileMsg(7) & My.Application.Info.DirectoryPath & "\errors.txt", MsgBoxStyle.Information, CompileMsg(2))
        If Compiler = "Windows" Then MsgBox(CompileMsg(7) & My.Application.Info.DirectoryPath & "\loadfile.err", MsgBoxStyle.Information, CompileMsg(2))
        FileClose(1)
        Me.Hide()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Repeats the Load initialisation after a compile started from cmdOK_Click. By this point
    ''' cydarel_compiler.ini already names the source just compiled, so the form reopens on it.
    ''' </summary>
    Public Sub Reload_Compiler()
        Dim CurPath, Msg34 As String
        Dim LenPath As Short
        PostLicenseSupport = 1
        HelpButton = False
        CompilerFirstLine = "* Quick Compiler files"
        ' As in frmCompile_Load, a nonzero Browsing makes this routine only clear Browsing.
        If Browsing = 0 Then
            Dim k As Short
            Dim CompleteCurPath As String
            Dim Drv As String
            Dim ResultDir As String
            Dim SnLen As Short
            Dim LibPath As String
            Dim SystemStr As String
            Dim CurDir As String
            Dim CompDir As String
            Dim FilePos As Short
            Dim SourcePath As String
            Dim SaveFullPath As String
            Dim LennSaveFullPath As Short
            Dim FilePath As String
            Dim PostDirectoryEx As String
            Dim LikePostDirectoryExPath As String
            Dim CntPath As Short
            Dim ErrorFileOpen As String
            Dim k34 As Object
            CurPath = My.Application.Info.DirectoryPath
            ErrorFileOpen = My.Application.Info.DirectoryPath & "\millsourcetemplates\errors.txt"
            ' The errors.txt in the templates folder is deleted on each reload as well, under the
            ' same readable-first-line rule.
            On Error GoTo Compile_CheckPoint_Charlie
            FileOpen(1, ErrorFileOpen, OpenMode.Input)
            k34 = LineInput(1)
            FileClose(1)
            Kill(My.Application.Info.DirectoryPath & "\millsourcetemplates\errors.txt")
Compile_CheckPoint_Charlie:

            Call LoadINIFile()

            filList.Visible = True
            cmdOK.Visible = True
            cmdCancel.Visible = True

            If PostLicenseSupport = 1 Then

                fraLicense.Visible = True
                txtLicense(0).Enabled = False
                txtLicense(1).Enabled = False
                txtLicense(0).BackColor = System.Drawing.SystemColors.Control
                txtLicense(1).BackColor = System.Drawing.SystemColors.Control
                txtCharactersLeft.Enabled = False
                lblCharactersLeft.Enabled = False

            End If

            lblFile.Visible = True
            lblFiles.Visible = True
            txtFileName.Visible = True
            lblFolder.Visible = True
            cmdDir.Visible = True
            lblDir.Visible = True
            lblDir.Text = My.Application.Info.DirectoryPath & "\millsourcetemplates"
            dlgCompileFileOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\millsourcetemplates"
            lblCompile.Visible = False
            filList.Refresh()
            chkCWXpress.Visible = False
            chkCWXpress.CheckState = 0
            CompleteCurPath = My.Application.Info.DirectoryPath
            CompilerINIPath = My.Application.Info.DirectoryPath & "\cydarel_compiler.ini"
            FileOpen(1, CompilerINIPath, OpenMode.Input)
            Msg34 = LineInput(1)
            Msg34 = LineInput(1)
            CompilerPath = Msg34
            If Msg34 <> ("No File") Then
                Path = Msg34
            End If
            FileClose(1)
            Dim FindPath As String
            Dim TestPath As String
            FindPath = ""
            If Path <> "" Then
                FindPath = Dir(Path, FileAttribute.Normal)
                If FindPath = "" Then Path = ""
            End If
            If Path = "" Then
                txtFileName.Text = filList.Pattern
                filList.Path = CurPath & "\millsourcetemplates"
            Else
                LenPath = Len(Path)
                For k = 1 To LenPath
                    TestPath = VB.Left(Path, LenPath - k)
                    If VB.Right(TestPath, 1) = "\" Then
                        txtFileName.Text = VB.Right(Path, k)
                        LenPath = Len(TestPath)
                        filList.Path = VB.Left(TestPath, LenPath - 1)
                        Exit For
                    End If
                Next k
                lblDir.Text = filList.Path
            End If

            Load_Language()

            ' As in the load, the folder caption is forced to Folder: after the language captions.
            lblFolder.Text = "Folder:"
            txtFileName.Focus()
            lblRename.Visible = False
            lblRename2.Visible = False
            txtRename.Visible = False
            cmdRenameOK.Visible = False
            cmdRenameCancel.Visible = False
            cmdRenameBrowse.Visible = False
            Exit Sub
        Else
            Browsing = 0
        End If
    End Sub

    Public Sub LoadINIFile()
        Dim CompLine As String
        Dim INIFile As String
        INIFile = My.Application.Info.DirectoryPath & "\univ.ini"
        On Error GoTo ErrHandler
        FileOpen(1, INIFile, OpenMode.Input)
        CompLine = LineInput(1)
        CompLine = LineInput(1)
        CtlDirectory = LineInput(1)

        CompLine = LineInput(1)
        MasterATRDirectory = LineInput(1)

        CompLine = LineInput(1)
        Compiler = "Windows"
        FileClose(1)
        Exit Sub

ErrHandler:
        FileClose(1)
        Compiler = "DOS"
        Exit Sub
    End Sub

    ''' <summary>
    ''' Scans the source at PostPath for :LIBRARY= and :INCLUDE= lines and checks each referenced
    ''' file. A path starting with a drive letter (a colon at character 11) goes to FileExists and
    ''' is kept as written. Any other goes to ChangePaths, and its line becomes the directive with a
    ''' full path in upper case. A missing file stops the scan with BadPath 1 and leaves the source
    ''' untouched; otherwise the source is rewritten.
    ''' </summary>
    Public Sub OpenSource()
        Dim PtLength, DoClass As Integer
        Dim DoneLine, TempLine As String
        Dim k As Integer
        Dim FindPath As String
        Dim TestPath As String
        Dim DoDrive As String
        Dim TotLen As Integer

        'New line variables
        Dim FileLine As String
        Dim LineNum As Integer
        Dim LastLine As String
        ' Holds up to 10000 source lines from index 1. Index 0 stays empty, so the look-back at k
        ' - 1 below works for the first line.
        Dim DoLines(10000) As String

        For k = 1 To 10000
            DoLines(k) = ""
        Next
        LineNum = 1
        ' Channel 1 is closed on every early exit below, so it is free for the rewrite or for the
        ' next caller.
        FileOpen(1, PostPath, OpenMode.Input)
        While Not EOF(1)
            FileLine = LineInput(1)
            DoLines(LineNum) = FileLine

            ' Updated before the directive checks, so on an early exit it names the line that
            ' caused it.
            LineCount = LineNum

            If VB.Left(FileLine, 9) = ":LIBRARY=" Then
                ' Test for interlibrary coding
                If Mid(FileLine, 10, 1) = "." Then
                    ' A reference whose tenth character is a period ends up here: the scan ends
                    ' with BadPath 0, the source is not rewritten and the compile goes on.
                    BadPath = 0
                    FileClose(1) : Exit Sub
                End If

                CommandPath = UCase(FileLine)
                SPath = CommandPath

                ' For example, :LIBRARY=C:\LIB\X.LIB has a colon at character 11 and is checked as
                ' written, while :LIBRARY=X.LIB is resolved against the source's folder.
                If Mid(FileLine, 11, 1) <> ":" Then
                    Call ChangePaths()
                    If BadPath = 1 Then
                        FileClose(1) : Exit Sub
                    End If
                    DoLines(LineNum) = UCase(CommandPath)
                Else
                    Call FileExists()
                    If BadPath = 1 Then
                        FileClose(1) : Exit Sub
                    End If
                End If
            End If

            ' Handled exactly like :LIBRARY= above.
            If VB.Left(FileLine, 9) = ":INCLUDE=" Then
                ' Test for interlibrary coding
                If Mid(FileLine, 10, 1) = "." Then
                    BadPath = 0
                    FileClose(1) : Exit Sub
                End If

                CommandPath = UCase(FileLine)
                SPath = CommandPath

                If Mid(FileLine, 11, 1) <> ":" Then
                    Call ChangePaths()
                    If BadPath = 1 Then
                        FileClose(1) : Exit Sub
                    End If
                    DoLines(LineNum) = UCase(CommandPath)
                Else
                    Call FileExists()
                    If BadPath = 1 Then
                        FileClose(1) : Exit Sub
                    End If
                End If
            End If

            LineNum = LineNum + 1
        End While
        FileClose(1)
        FileOpen(1, PostPath, OpenMode.Output)

        ' The loop runs one past the last line read, whose slot is empty. Empty slots are written
        ' only after a line that reads exactly *START COMMENTS, so other blank lines are dropped;
        ' if the last line is that marker, a blank line follows it.
        For k = 1 To LineNum
            If DoLines(k) <> "" Then
                PrintLine(1, DoLines(k))
            Else
                If DoLines(k - 1) = "*START COMMENTS" Then
                    PrintLine(1, DoLines(k))
                End If
            End If
        Next
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Resolves the relative path in CommandPath against the drive and folder of PostPath. It sets
    ''' SourcePath to that folder and GenName to the source's upper-case file name. When the
    ''' resolved file does not exist, it shows the rename panel and sets BadPath to 1.
    ''' </summary>
    Public Sub ChangePaths()
        Dim PtLength, DirLen As Integer
        Dim Drive, DrivePlus, DirChars, PostDirectory, DriveToColon As String
        Dim TotLen As Integer
        Dim FindPath, TestPath, DoDrive As String
        Dim DoClass As Integer
        Dim SafeFileName As String
        Dim x As Integer
        Dim ComDir As String
        Dim CntDir As Short
        Dim SaveSafeFileName As String
        Dim DirectPath As String
        Dim j As String
        Dim CntPath As Integer

        SafeFileName = ""
        PtLength = Len(PostPath)
        ' Walks back from the end of PostPath to a backslash, keeping the growing tail as the file
        ' name: C:\jobs\part.src gives part.src. With no backslash, the whole path is the name.
        ' Only a trailing backslash or an empty path leaves it empty, and then the reference
        ' itself is used.
        For x = 1 To PtLength
            If Mid(PostPath, PtLength - x + 1, 1) = "\" Then Exit For
            SafeFileName = VB.Right(PostPath, x)
        Next

        If SafeFileName = "" Then
            TotLen = Len(CommandPath)
            SafeFileName = VB.Right(CommandPath, TotLen - 9)
        End If
        CntDir = Len(SafeFileName)
        CntDir = CntDir
        CntPath = Len(PostPath)
        ' DirectPath is the folder with its trailing backslash, C:\jobs\ in the example.
        DirectPath = VB.Left(PostPath, (CntPath - CntDir))
        SourcePath = DirectPath
        GenName = UCase(SafeFileName)
        ' Drive here holds the nine-character directive, not a drive letter; DirChars is the path
        ' after it.
        TotLen = Len(CommandPath)             'Save the original path name
        Drive = VB.Left(CommandPath, 9)
        DirChars = VB.Right(CommandPath, TotLen - 9)
        DirLen = Len(DirChars)
        DriveToColon = DirChars
        FindPath = ""
        DoClass = InStr(1, DriveToColon, "\", CompareMethod.Text)
        ' Three cases for the text after the directive. A drive-letter path is used as written. A
        ' path containing a backslash gets PostPath's two-character drive in front, so \LIB\X.LIB
        ' becomes C:\LIB\X.LIB. A bare name gets the source folder, so X.LIB becomes
        ' C:\jobs\X.LIB. CommandPath is rebuilt the same way.
        If Mid(DirChars, 2, 1) = ":" Then   'Full path
            DoDrive = DirChars
        Else
            If DoClass > 0 Then
                DriveToColon = VB.Left(PostPath, 2)
                CommandPath = Drive & DriveToColon & DirChars
                DoDrive = DriveToColon & DirChars
            Else
                CommandPath = Drive & DirectPath & DirChars
                DoDrive = DirectPath & DirChars
                ' If the source folder has no drive letter, the bare-name result is replaced by ?,
                ' so the check below does not test the unqualified name.
                If Mid(DoDrive, 2, 1) <> ":" Then DoDrive = "?"
            End If
        End If
        FindPath = Dir(DoDrive, FileAttribute.Normal)
        ' The rename panel shows SPath, the original directive, and hides the selection controls;
        ' BadPath tells OpenSource to stop.
        If FindPath = "" Then
            BadPath = 1
            txtRename.Text = SPath
            lblRename.Visible = True
            lblRename2.Visible = True
            txtRename.Visible = True
            cmdRenameOK.Visible = True
            cmdRenameCancel.Visible = True
            cmdRenameBrowse.Visible = True
            filList.Visible = False
            cmdOK.Visible = False
            cmdCancel.Visible = False
            fraLicense.Visible = False
            lblFile.Visible = False
            lblFiles.Visible = False
            txtFileName.Visible = False
            lblFolder.Visible = False
            lblDir.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checks a drive-letter reference as written, the text after the nine-character directive
    ''' being the full path. It sets SourcePath to that path. GenName becomes MILL.LIB or LATHE.LIB
    ''' when the path ends with that name and is empty otherwise, which sets the default in
    ''' cmdRenameBrowse_Click. A missing file shows the rename panel with BadPath 1.
    ''' </summary>
    Public Sub FileExists()

        Dim TotLen As Integer

        Dim SafeFileName, TestPath As String
        TotLen = Len(CommandPath)
        SafeFileName = VB.Right(CommandPath, TotLen - 9)
        SourcePath = UCase(SafeFileName)
        GenName = ""
        ' The test looks only at the end of the path, so C:\LIB\MILL.LIB gives MILL.LIB.
        If VB.Right(SourcePath, 8) = "MILL.LIB" Then GenName = "MILL.LIB"
        If VB.Right(SourcePath, 9) = "LATHE.LIB" Then GenName = "LATHE.LIB"

        ' Dir with the full path tests that the file exists; an empty result means it was not
        ' found.
        TestPath = Dir(SafeFileName, FileAttribute.Normal) 'Try short filename first
        If TestPath = "" Then
            BadPath = 1
            txtRename.Text = SPath
            lblRename.Visible = True
            lblRename2.Visible = True
            txtRename.Visible = True
            cmdRenameOK.Visible = True
            cmdRenameCancel.Visible = True
            cmdRenameBrowse.Visible = True
            filList.Visible = False
            cmdOK.Visible = False
            cmdCancel.Visible = False
            fraLicense.Visible = False
            lblFile.Visible = False
            lblFiles.Visible = False
            txtFileName.Visible = False
            lblFolder.Visible = False
            lblDir.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Compiles without waiting. For DOS, comp.bat runs in a hidden window, and Shell returns at
    ''' once. The routine then waits, keeping the window responsive, until that process ends
    ''' before the caller reads errors.txt.
    ''' </summary>
    Public Sub Compile_Source_No_Wait()
        Dim success As Short
        Dim TemtNumStr As String
        Dim DoneUp As String
        Dim CLen As Short
        Dim CmpStr As String
        Dim FileLen As Short
        Dim LicenseStr As String
        Dim ErrStr As String
        Dim SaveFullPath As String
        Dim Drv As String
        Dim ResultDir As String
        Dim SnLen As Short
        Dim K As Short
        Dim SystemStr As String
        Dim FilePath As String
        Dim RetVal As Object
        Dim Msg9 As String
        Dim Msg1200 As String
        Dim LibPath As String
        Dim Action As Short
        Dim PostDirectory, Msg8, Msg10, Msg11, Msg12, Msg13, Msg14, Msg15, Msg16, Msg17, KinName As String
        Dim KinDirectory, TestPath As String
        Dim fso As Object
        Dim comdlg As Object
        Dim BatPath As String
        Dim NeedVisio As Short
        Dim NeedGL As Short
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        filList.Visible = False
        cmdOK.Visible = False
        cmdCancel.Visible = False

        fraLicense.Visible = False

        lblFile.Visible = False
        lblFiles.Visible = False
        txtFileName.Visible = False
        lblFolder.Visible = False
        lblDir.Visible = False
        lblCompile.Text = SaveSource
        lblCompile.Visible = True
        lblCompile.Refresh()
        If Compiler = "DOS" Then
            BatPath = My.Application.Info.DirectoryPath & "\comp.bat"
            Dim z As Integer
            ' Shell returns the process ID of the hidden batch. If that process has already ended,
            ' GetProcessById throws, the exception is swallowed and there is no wait.
            RetVal = Shell(BatPath, 0)  ' Run program.

            Dim BatProc As System.Diagnostics.Process = Nothing
            Try
                BatProc = System.Diagnostics.Process.GetProcessById(CInt(RetVal))
            Catch
            End Try
            If Not BatProc Is Nothing Then
                ' Polling every 50 ms with DoEvents keeps the window painting. The selection
                ' buttons were hidden above, so they cannot start a second compile during the
                ' wait.
                Do While Not BatProc.HasExited
                    System.Windows.Forms.Application.DoEvents()
                    System.Threading.Thread.Sleep(50)
                Loop
            End If
        End If

        If Compiler = "Windows" Then
            success = Compile_Post()
            If success <> 1 Then GoTo ErrorFound
            MsgBox(CompileMsg(4), MsgBoxStyle.Information, CompileMsg(2))
        End If
        Exit Sub
ErrorFound:
        lblCompile.Text = SaveSource
        lblCompile.Visible = True
        lblCompile.Refresh()
        Call Open_Errors()
    End Sub

    ''' <summary>
    ''' Filters keys in the license fields after they have reached the text. The modifier is KeyData
    ''' divided by &amp;H10000: 1 is Shift, 2 Ctrl, 4 Alt. In the expiry field, Ctrl+A copies the
    ''' whole text to the clipboard, and other Ctrl or Alt combinations return at once. An unwanted
    ''' key is undone by dropping the last character. The note field is capped at 125 characters,
    ''' with the remaining count shown, and the expiry field at 6.
    ''' </summary>
    Private Sub txtLicense_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtLicense.KeyUp
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = txtLicense.GetIndex(eventSender)
        On Error GoTo ErrBox

        Dim LastChar As String
        Dim LenX As Short
        Dim K As Integer
        Dim CmpStr As String
        CmpStr = ""
        If Shift = 2 Then
            If Index = 1 Then
                If KeyCode = 65 Then
                    LenX = Len(txtLicense(1).Text)
                    If LenX < 1 Then Exit Sub
                    My.Computer.Clipboard.Clear()
                    txtLicense(1).SelectionStart = 0
                    txtLicense(1).SelectionLength = LenX
                    My.Computer.Clipboard.SetText(txtLicense(1).SelectedText)
                    If KeyCode = 86 Then GoTo Handle_V
                End If
            End If
            Exit Sub
        End If
        If Shift = 4 Then
            Exit Sub
        End If

Handle_V:

        'Prevent letters from being entered as data into license date fields.
        If Index = 1 Then
            Dim OKFlag As Boolean
            OKFlag = True
            ' Reached for V with no modifier or with Shift only. Only the first character decides:
            ' a leading digit keeps the text, and anything else empties it, so 12v is kept and v12
            ' becomes empty.
            If KeyCode = 86 Then
                LenX = Len(txtLicense(1).Text)
                If LenX > 6 Then txtLicense(1).Text = VB.Left(txtLicense(1).Text, 6)
                If LenX > 0 Then
                    For K = 1 To LenX
                        If Mid(txtLicense(1).Text, K, 1) = "0" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "1" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "2" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "3" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "4" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "5" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "6" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "7" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "8" Then Exit Sub
                        If Mid(txtLicense(1).Text, K, 1) = "9" Then Exit Sub
                        txtLicense(1).Text = ""
                    Next K
                End If
                Exit Sub
            End If
        End If

        If Index = 1 Then
            ' Control keys below 32, Delete (46), the numpad separator (108), Num Lock (144) and
            ' F1 to F15 (112 to 126) are let through unchanged.
            If KeyCode < 32 Then Exit Sub
            'These are a few exceptions to the rule.
            If KeyCode = 46 Then Exit Sub
            If KeyCode = 108 Then Exit Sub
            If KeyCode = 144 Then Exit Sub
            If KeyCode > 111 And KeyCode < 127 Then Exit Sub
            ' Shift with a digit key (48 to 57) types a symbol, so the last character is removed:
            ' 12! becomes 12. Letters 65 to 90, keys 58 to 95, 106 to 111 other than 108, and
            ' codes above 128 are removed the same way. Unshifted digits and numpad digits 96 to
            ' 105 stay.
            If Shift = 1 Then
                If KeyCode > 47 And KeyCode < 58 Then
                    CmpStr = txtLicense(1).Text
                    If CmpStr <> "" Then
                        LenX = Len(CmpStr)
                        txtLicense(1).Text = VB.Left(CmpStr, LenX - 1)
                        txtLicense(1).Refresh()
                    End If
                    Exit Sub
                End If
            End If
            If KeyCode > 64 And KeyCode < 91 Then       'Disable Letters
                CmpStr = txtLicense(1).Text
                If CmpStr <> "" Then
                    LenX = Len(CmpStr)
                    txtLicense(1).Text = VB.Left(CmpStr, LenX - 1)
                    txtLicense(1).Refresh()
                End If
                Exit Sub
            End If

            If KeyCode > 57 And KeyCode < 96 Then
                CmpStr = txtLicense(1).Text
                If CmpStr <> "" Then
                    LenX = Len(CmpStr)
                    txtLicense(1).Text = VB.Left(CmpStr, LenX - 1)
                    txtLicense(1).Refresh()
                End If
                Exit Sub
            End If

            If KeyCode > 105 And KeyCode < 127 Then 'Disable More Characters
                CmpStr = txtLicense(1).Text
                If CmpStr <> "" Then
                    LenX = Len(CmpStr)
                    txtLicense(1).Text = VB.Left(CmpStr, LenX - 1)
                    txtLicense(1).Refresh()
                End If
                Exit Sub
            End If

            If KeyCode > 128 Then
                CmpStr = txtLicense(1).Text
                If CmpStr <> "" Then
                    LenX = Len(CmpStr)
                    txtLicense(1).Text = VB.Left(CmpStr, LenX - 1)
                    txtLicense(1).Refresh()
                End If
                Exit Sub
            End If

        End If

        LenX = 0
        If Index = 0 Then
            LenX = Len(txtLicense(0).Text)
            ' Text over 125 characters is cut and the caret moved to the end. The counter then
            ' shows 125 minus the length, so 120 characters leave 5.
            If LenX > 125 Then txtLicense(0).Text = VB.Left(txtLicense(0).Text, 125) : txtLicense(0).Select(txtLicense(0).Text.Length, 0)

            Dim LenZ As Short
            LenZ = Len(txtLicense(0).Text)
            txtCharactersLeft.Text = 125 - LenZ
            txtCharactersLeft.Refresh()
        End If
        If Index = 1 Then
            LenX = Len(txtLicense(1).Text)
            If LenX > 6 Then txtLicense(1).Text = VB.Left(txtLicense(1).Text, 6)
        End If
        Exit Sub
' Any error is cleared and execution continues with the next statement.
ErrBox:
        Err.Clear()
        Resume Next
    End Sub

    ''' <summary>
    ''' Applies the same caps when focus leaves a field, which also covers text that arrived without
    ''' a key press.
    ''' </summary>
    Private Sub txtLicense_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLicense.Leave
        Dim Index As Short = txtLicense.GetIndex(eventSender)
        If Index = 0 Then
            Dim LenX As Short
            LenX = Len(txtLicense(0).Text)
            If LenX > 125 Then txtLicense(0).Text = VB.Left(txtLicense(0).Text, 125) : txtLicense(0).Select(txtLicense(0).Text.Length, 0) : txtLicense(0).Refresh()

            Dim LenY As Short
            LenY = Len(txtLicense(0).Text)
            txtCharactersLeft.Text = 125 - LenY
            txtCharactersLeft.Refresh()
        End If
        If Index = 1 Then
            Dim LenX As Short
            LenX = Len(txtLicense(1).Text)
            If LenX > 6 Then
                txtLicense(1).Text = VB.Left(txtLicense(1).Text, 6)
                txtLicense(1).Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button is the MouseButtons value divided by &amp;H100000, so 2 means the right button. After
    ''' a right-click the length caps are applied again.
    ''' </summary>
    Private Sub txtLicense_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles txtLicense.MouseUp
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim Index As Short = txtLicense.GetIndex(eventSender)
        If Index = 0 Then
            If Button = 2 Then
                Dim LenX As Short
                LenX = Len(txtLicense(0).Text)
                If LenX > 125 Then txtLicense(0).Text = VB.Left(txtLicense(0).Text, 125) : txtLicense(0).Select(txtLicense(0).Text.Length, 0) : txtLicense(0).Refresh()

                Dim LenY As Short
                LenY = Len(txtLicense(0).Text)
                txtCharactersLeft.Text = 125 - LenY
                txtCharactersLeft.Refresh()
            End If
        End If
        If Index = 1 Then
            If Button = 2 Then
                Dim LenX As Short
                LenX = Len(txtLicense(1).Text)
                If LenX > 6 Then
                    txtLicense(1).Text = VB.Left(txtLicense(1).Text, 6)
                    txtLicense(1).Refresh()
                End If
            End If
        End If
    End Sub

    Private Sub _txtLicense_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txtLicense_0.TextChanged

    End Sub

    ''' <summary>
    ''' Walks CheckPath one character at a time, with CheckIt holding the unread tail, and flags the
    ''' first period. GoodPath starts at 1, so an empty path passes. C:\a.b\ fails at its fifth
    ''' character, with BadCharacter set to the period. A period is the only character refused.
    ''' </summary>
    Public Sub FindIllegalCharacters()

        GoodPath = 1
        Dim CheckChar As String
        Dim CheckIt As String
        Dim CheckTotal As Integer
        Dim CheckIndex As Integer
        CheckTotal = Len(CheckPath)
        CheckIt = CheckPath
        For CheckIndex = 1 To CheckTotal
            CheckChar = VB.Left((CheckIt), 1)
            If CheckChar = "." Then
                BadCharacter = CheckChar
                GoodPath = 0
                Exit For
            End If
            CheckIt = VB.Right(CheckPath, CheckTotal - CheckIndex)
        Next CheckIndex
    End Sub
End Class
