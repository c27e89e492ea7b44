''' <summary>
''' Checks a post source file and the settings passed on the command line, then hands compilation to
''' an external DLL and reports the result. The Load handler fills the public fields from positional
''' arguments. CompileSource validates those settings and calls OpenSource, which checks and
''' rewrites the :LIBRARY= and :INCLUDE= references in the source. Write_SPCfile then writes
''' loadfile.spc, Compile_Source calls Compile_Post, and Open_Errors reads loadfile.err to choose
''' between a success message and an offer to open the errors in Notepad. The routines share file
''' number 1 and the BadPath, CommandPath, SPath and GenName fields, and every path ends the
''' process, either directly with End or on return to the Load handler.
''' </summary>
Public Class frmCompiler
    ''' <summary>
    ''' Full path of the .SRC file, taken from argument 1; CompileSource uppercases a copy for its
    ''' checks, while Write_SPCfile writes this field in its original case.
    ''' </summary>
    Public SourcePath As String
    Public SourceName As String
    Public MasterATRPath As String
    Public CompiledDir As String
    Public CompileType As String
    Public ExecutablePath As String
    Public License As String
    Public LicenseDate As String
    ''' <summary>
    ''' Set to 1 by FileExists or ChangePaths when a referenced library or include file cannot be
    ''' found; CompileSource stops when OpenSource leaves it at 1.
    ''' </summary>
    Public BadPath As Integer
    Public LineCount As Integer
    Public PostPath As String
    ''' <summary>
    ''' The uppercased :LIBRARY= or :INCLUDE= line being checked; ChangePaths may rewrite it with an
    ''' absolute path, and FileExists reads the file path after its first nine characters.
    ''' </summary>
    Public CommandPath As String
    Public SPath As String
    ''' <summary>
    ''' Set by FileExists to MILL.LIB, LATHE.LIB or empty, depending on the library name, and by
    ''' ChangePaths to the uppercased source folder.
    ''' </summary>
    Public GenName As String
    Public SaveSource As String

    ''' <summary>
    ''' Runs the compile; it takes no arguments and is called only after loadfile.spc has been
    ''' written, and Compile_Source treats a return of 1 as a compile error.
    ''' </summary>
    Public Declare Function Compile_Post Lib "loadfdll.dll" () As Integer
    ''' <summary>
    ''' Fills a caller-supplied string buffer with the Windows directory; Open_Errors uses it to
    ''' locate notepad.exe.
    ''' </summary>
    Public Declare Function GetWindowsDirectory Lib "kernel32" Alias _
        "GetWindowsDirectoryA" (ByVal lpBuffer As String, _
        ByVal nSize As Integer) As Integer

    Private Sub frmCompiler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Position 0 of the argument list is the program itself, so the eight settings come from
        ' arguments 1 through 8 and any further arguments are ignored.
        Dim i As Object = 0
        SourcePath = ""
        SourceName = ""
        MasterATRPath = ""
        CompiledDir = ""
        CompileType = ""
        ExecutablePath = ""
        License = ""
        LicenseDate = ""
        Dim MessageText As String = ""

        Dim s As String
        For Each s In System.Environment.GetCommandLineArgs
            If i = 1 Then SourcePath = s
            If i = 2 Then SourceName = s
            If i = 3 Then MasterATRPath = s
            If i = 4 Then CompiledDir = s
            If i = 5 Then CompileType = s
            If i = 6 Then ExecutablePath = s
            If i = 7 Then License = s
            If i = 8 Then LicenseDate = s
            i = i + 1
        Next

        ' The first six arguments are required; License and LicenseDate may be left out.
        If SourcePath = "" Then
            MsgBox("No Source path entered - Program will now exit!", MsgBoxStyle.Critical, "Error")
            End
        End If
        If SourceName = "" Then
            MsgBox("No Source name entered - Program will now exit!", MsgBoxStyle.Critical, "Error")
            End
        End If
        If MasterATRPath = "" Then
            MsgBox("No Master.atr path entered - Program will now exit!", MsgBoxStyle.Critical, "Error")
            End
        End If
        If CompiledDir = "" Then
            MsgBox("No compiled post directory entered - Program will now exit!", MsgBoxStyle.Critical, "Error")
            End
        End If
        If CompileType = "" Then
            MsgBox("No compile type entered - Program will now exit!", MsgBoxStyle.Critical, "Error")
            End
        End If
        If ExecutablePath = "" Then
            MsgBox("No license.exe path entered - Program will now exit!", MsgBoxStyle.Critical, "Error")
            End
        End If

        ' CompileSource ends the process itself on most paths; the End below covers the paths that
        ' only leave with Exit Sub.
        CompileSource()

        End

    End Sub

    Public Sub CompileSource()
        Dim TypeLine As String
        Dim myLen As Int16
        Dim t As String
        Dim SysFound As Int16
        Dim FndName, Msg As String
        Dim KinName As String
        Dim CompiledKin As String
        Dim rc, FDirPath, SourceC, Check As String
        Dim fso, CopyResult As Object

        ' read in expiration date and check it
        If LicenseDate <> "" Then
            ' The date is read as MMDDYY, so six characters are needed; for example 123125 gives
            ' month 12, day 31 and year 25 and passes, while 013116 fails because its year is
            ' below 17.
            myLen = Len(LicenseDate)
            If myLen < 6 Then
                MsgBox("Invalid Date - Please enter a valid Date in your batch file")
                Exit Sub
            End If
            If LicenseDate <> "" Then
                Dim MM As String
                Dim DD As String
                Dim YY As String
                MM = Strings.Left(LicenseDate, 2)
                DD = Mid$(LicenseDate, 3, 2)
                YY = Mid$(LicenseDate, 5, 2)
                Dim myMM As Int16
                Dim myDD As Int16
                Dim myYY As Int16
                ' A pair with no digits gives 0 from Val, which the range checks below then
                ' reject.
                myMM = Val(MM)
                myDD = Val(DD)
                myYY = Val(YY)
                If myMM < 1 Or myMM > 12 Then
                    MsgBox("Invalid Date - Please enter a valid Date in your batch file")
                    Exit Sub
                End If
                If myDD < 1 Or myDD > 31 Then
                    MsgBox("Invalid Date - Please enter a valid Date in your batch file")
                    Exit Sub
                End If
                If myYY < 17 Then
                    MsgBox("Invalid Date - Please enter a valid Date in your batch file")
                    Exit Sub
                End If
            End If
        End If
        SourceC = UCase$(SourcePath)
        ' The path must name a single .SRC file; a wildcard pattern such as C:\POSTS\*.SRC ends in
        ' .SRC but is refused by the second test.
        If Strings.Right(SourceC, 4) <> ".SRC" Or Strings.Right(SourceC, 5) = "*.SRC" Then
            MsgBox("No SRC file was entered in your batch file")
            Exit Sub
        End If
        ' read expiration date and check it
        If LicenseDate <> "" Then
            myLen = Len(LicenseDate)
            ' Only lengths 1 to 5 are refused here, so a longer date passes with only its first
            ' six characters checked.
            If myLen > 0 And myLen < 6 Then
                MsgBox("License expiration date field can have either 0 or 6 numbers")
                Exit Sub
            End If
            ' Each two-character field of MMDDYY is refused when it is 00.
            t = Strings.Left(LicenseDate, 2)
            If t = "00" Then
                MsgBox("Invalid expiration date entered in your batch file")
                Exit Sub
            End If
            t = Mid$(LicenseDate, 3, 2)
            If t = "00" Then
                MsgBox("Invalid expiration date entered in your batch file")
                Exit Sub
            End If
            t = Mid$(LicenseDate, 5, 2)
            If t = "00" Then
                MsgBox("Invalid expiration date entered in your batch file")
                Exit Sub
            End If
        End If

        ' read path in batch to compile the post
        FDirPath = vbNullString
        ' Dir$ with vbDirectory returns an empty string when the compiled directory does not
        ' exist, and the directory is not created here.
        FDirPath = Dir$(CompiledDir, vbDirectory)
        If FDirPath = vbNullString Then
            Msg = vbCrLf & vbCrLf
            Msg = Msg + "Ctl path does not exist" & vbCrLf
            Msg = Msg + "you will have to create the directory using Windows Explorer" & vbCrLf
            Msg = Msg + "Program will now exit" & vbCrLf
            MsgBox(CompiledDir & Msg, MsgBoxStyle.Critical, "Error")
            End
        End If
        myLen = Len(SourceName)
        If myLen > 64 Then
            MsgBox("Entered file name: (" & SourceName & ") is greater then 64 characters." & vbCrLf & vbCrLf & "You will need to change the length of the post name. Program will now exit", MsgBoxStyle.Critical, "Post file name error")
            End
        End If
        rc = vbNullString
        rc = Dir(SourceC, vbDirectory)
        If rc = vbNullString Then

            Msg = vbCrLf & vbCrLf
            MsgBox("File not found - " & SourceC & Msg & "Program will now exit", MsgBoxStyle.Critical, "Error")
            End
        End If
        PostPath = SourceC
        ' This second lookup omits vbDirectory, so it matches only files and rejects a directory
        ' whose name ends in .SRC.
        Check = Dir$(PostPath)
        If Check = vbNullString Then

            Msg = vbCrLf & vbCrLf
            MsgBox("File not found - " & SourceC & Msg & "Program will now exit", MsgBoxStyle.Critical, "Error")
            End
        End If
        BadPath = 0
        ' OpenSource runs before the :SYSTEM= scan because it can rewrite the source file in
        ' place.
        OpenSource()

        If BadPath = 1 Then Exit Sub

        ' From here, a failure opening or reading the source jumps to SilliNess, after which
        ' control returns to the Load handler, which ends the process.
        On Error GoTo SilliNess
        SysFound = 0
        FileOpen(1, SourceC, OpenMode.Input)
        Do Until EOF(1)
            TypeLine = LineInput(1)
            ' Only a source containing a line that starts with :SYSTEM= is compiled; the scan
            ' stops at the first such line.
            If Strings.Left(TypeLine, 8) = ":SYSTEM=" Then
                SysFound = 1
                Exit Do
            End If
        Loop
        FileClose(1)
        ChDir(My.Application.Info.DirectoryPath)
        If SysFound = 1 Then
            Write_SPCfile()
            'move KIN to compiled dir
            myLen = Len(SourceC)
            ' Swaps the three-letter extension for kin, so C:\POSTS\A.SRC becomes C:\POSTS\A.kin;
            ' if that file exists, it is copied into the compiled directory and overwrites any
            ' copy already there.
            FndName = Strings.Left(SourceC, myLen - 3)
            FndName = FndName & "kin"
            KinName = Dir$(FndName)
            CompiledKin = CompiledDir & "\"
            Cursor = Cursors.Default

            If KinName <> vbNullString Then
                fso = CreateObject("Scripting.FileSystemObject")
                CopyResult = fso.CopyFile(FndName, CompiledKin, True)
            End If
            ' Compile_Source reports the result and ends the process in every case.
            Compile_Source()
            Cursor = Cursors.Default


            Exit Sub

        End If
        MsgBox("Not SRC source file - " & SourceC & " -  Program will now exit", MsgBoxStyle.Critical, "Error - in CompileSource")
        End
        Exit Sub

SilliNess:
        MsgBox("Could Not Open - " & SourceC & " -  Program will now exit", MsgBoxStyle.Critical, "Error - in CompileSource")


    End Sub


    Public Sub Write_SPCfile()
        Dim FilePath As String
        FilePath = SourcePath
        SaveSource = LCase$(FilePath)
        On Error GoTo BadOpen1
        ' Opening for input and closing straight away only tests that the source can be read; a
        ' failure goes to BadOpen1.
        FileOpen(1, FilePath, OpenMode.Input)
        FileClose(1)
        On Error GoTo BadOpen
        ' Writes loadfile.spc in the program folder with one setting per line: source path,
        ' Master.atr path, compiled directory, compile type, program folder, license and license
        ' date.
        FileOpen(1, My.Application.Info.DirectoryPath & "\loadfile.spc", OpenMode.Output)
        PrintLine(1, FilePath)
        PrintLine(1, MasterATRPath)
        PrintLine(1, CompiledDir)
        PrintLine(1, CompileType)
        PrintLine(1, My.Application.Info.DirectoryPath)
        ' An empty line stands in for a missing license or date, so the file keeps seven lines in
        ' the same order.
        If License <> "" Then
            PrintLine(1, License)
        Else
            PrintLine(1, "")
        End If
        If LicenseDate <> "" Then
            PrintLine(1, LicenseDate)
        Else
            PrintLine(1, "")
        End If
        FileClose(1)
        Exit Sub
BadOpen:
        MsgBox("Could not open - " & My.Application.Info.DirectoryPath & "\loadfile.spc - Program will now exit", MsgBoxStyle.Critical, "Error")
        End
BadOpen1:
        FileClose(1)
        MsgBox("Could not open - " & SourcePath & " - Program will now exit", MsgBoxStyle.Critical, "Error - in Write_SPCfile")
        End
    End Sub

    Public Sub Compile_Source()
        ' The wait cursor shows while the DLL runs; the process ends afterwards, so the cursor is
        ' not reset here.
        Cursor = Cursors.WaitCursor
        On Error GoTo BadCompile
        ' Any return value other than 1 leads to Open_Errors, which inspects loadfile.err; an
        ' exception from the call, such as the DLL failing to load, goes to BadCompile.
        If Compile_Post() = 1 Then
            MsgBox("Compile Error", MsgBoxStyle.Information, "Error")
        Else
            Open_Errors()
        End If
        End
BadCompile:
        MsgBox("Could not Compile -  Program will now exit", MsgBoxStyle.Critical, "Error - in Compile_Source")
        End
    End Sub

    Public Sub OpenSource()
        ' Holds the source lines at indexes 1 to 10000 so the file can be written back after the
        ' references are checked; index 0 stays unset.
        Dim StringArray(10000) As String
        For i As Integer = 1 To 10000
            StringArray(i) = ""
        Next
        Dim InString As String
        Dim LineNumber As Integer = 1
        FileOpen(1, PostPath, OpenMode.Input)
        Do Until EOF(1)
            InString = LineInput(1)
            StringArray(LineNumber) = InString
            LineCount = LineNumber

            ' The prefix is nine characters long, so character 10 starts the path and character 11
            ' is the drive colon in a path such as C:\LIB\MILL.LIB.
            If Strings.Left(InString, 9) = ":LIBRARY=" Then
                ' A path starting with a dot stops the scan at once with BadPath at 0; the file is
                ' closed without being rewritten, and compiling goes on.
                If Mid$(InString, 10, 1) = "." Then
                    BadPath = 0
                    FileClose(1)
                    Exit Sub
                End If
                CommandPath = UCase$(InString)
                SPath = CommandPath
                ' A library path without a drive letter ends the program; only include paths are
                ' resolved against the source folder.
                If Mid$(InString, 11, 1) <> ":" Then
                    FileClose(1)
                    BadPath = 1
                    MsgBox("Library Path Not Correct - " & SPath & "Program will now exit", MsgBoxStyle.Critical, "Error")
                    End
                    StringArray(LineNumber) = UCase$(CommandPath)
                Else
                    ' FileExists ends the process itself if the library file is missing.
                    FileExists()
                    If BadPath = 1 Then
                        FileClose(1)
                        Exit Sub
                    End If
                End If
            End If

            If Strings.Left(InString, 9) = ":INCLUDE=" Then
                If Mid$(InString, 10, 1) = "." Then
                    BadPath = 0
                    FileClose(1)
                    Exit Sub
                End If
                CommandPath = UCase$(InString)
                SPath = CommandPath
                If Mid$(InString, 11, 1) <> ":" Then
                    ' ChangePaths resolves a relative include path against the folder of the
                    ' source file, and the resolved line replaces the original in the array.
                    ChangePaths()
                    If BadPath = 1 Then
                        FileClose(1)
                        MsgBox("Library Path Not Correct - " & SPath & "Program will now exit", MsgBoxStyle.Critical, "Error - in Write_SPCfile")
                        End
                    End If
                    StringArray(LineNumber) = UCase$(CommandPath)
                Else
                    FileExists()
                    If BadPath = 1 Then
                        FileClose(1)
                        MsgBox("Library Path Not Correct - " & SPath & "Program will now exit", MsgBoxStyle.Critical, "Error - in Write_SPCfile")
                        End
                    End If
                End If
            End If

            ' After the loop, LineNumber is one past the last line read, and that slot is still
            ' empty.
            LineNumber = LineNumber + 1
        Loop
        FileClose(1)
        FileOpen(1, PostPath, OpenMode.Output)
        For i As Integer = 1 To LineNumber
            ' Empty lines are dropped except one that follows directly after a *START COMMENTS
            ' line; at index 1, the unset slot 0 never equals that marker.
            If StringArray(i) <> "" Then
                PrintLine(1, StringArray(i))
            Else
                If StringArray(i - 1) = "*START COMMENTS" Then
                    PrintLine(1, StringArray(i))
                End If
            End If
        Next
        FileClose(1)


    End Sub

    Public Sub FileExists()
        Dim LibName As String
        Dim myLen As Integer
        Dim MemberName As String
        Dim BldName As String
        myLen = Len(CommandPath)
        ' Drops the nine-character :LIBRARY= or :INCLUDE= prefix to get the file path.
        LibName = Strings.Right(CommandPath, myLen - 9)
        BldName = UCase$(LibName)
        GenName = ""
        ' GenName records whether the library is the mill or the lathe library and stays empty
        ' otherwise.
        If Strings.Right(BldName, 8) = "MILL.LIB" Then
            GenName = "MILL.LIB"
        End If
        If Strings.Right(BldName, 9) = "LATHE.LIB" Then
            GenName = "LATHE.LIB"
        End If
        MemberName = Dir$(LibName)
        If MemberName = vbNullString Then
            BadPath = 1
            MsgBox("Library Path Not Correct - " & SPath & "Program will now exit", MsgBoxStyle.Critical, "Error - in FileExists")
            End
        End If

    End Sub

    Public Sub ChangePaths()
        Dim NewPath As String = ""
        Dim i As Integer
        Dim PostLen As Integer
        PostLen = Len(PostPath)
        ' Cuts characters off the end of PostPath until the result ends with a backslash, so
        ' C:\POSTS\A.SRC yields C:\POSTS\; a path with no backslash ends up empty.
        For i = 1 To PostLen
            If Strings.Right(NewPath, 1) = "\" Then
                Exit For
            End If
            NewPath = Strings.Left(PostPath, PostLen - i)
        Next i
        Dim OldLen As Integer
        ' With no folder in PostPath, the referenced path itself becomes the base.
        If NewPath = "" Then
            OldLen = Len(CommandPath)
            NewPath = Strings.Right(CommandPath, OldLen - 9)
        End If


        Dim NewLen As Integer
        Dim BadBegin As String
        Dim RightString As String
        Dim RightHold As String
        Dim BldSPath As String
        Dim FoundPosition As Integer
        Dim DirPath As String
        Dim PathLib As String
        NewLen = Len(NewPath)
        NewLen = NewLen
        ' DirPath is the leading part of PostPath, as long as NewPath, so it normally equals the
        ' source folder with its trailing backslash.
        DirPath = Strings.Left(PostPath, NewLen)
        GenName = UCase(NewPath)
        OldLen = Len(CommandPath)
        BadBegin = Strings.Left(CommandPath, 9)
        RightString = Strings.Right(CommandPath, OldLen - 9)
        OldLen = Len(RightString)
        RightHold = RightString
        BldSPath = ""
        FoundPosition = InStr(1, RightHold, "\", CompareMethod.Text)
        ' A path that already has a drive is used as it is. A path starting with a backslash gets
        ' the drive of PostPath in front, so "\LIB\A.INC" becomes "C:\LIB\A.INC".
        If Mid$(RightString, 2, 1) = ":" Then
            PathLib = RightString
        Else
            If FoundPosition = 1 Then
                RightHold = Strings.Left(PostPath, 2)
                CommandPath = BadBegin & RightHold & RightString
                PathLib = RightHold & RightString
            Else
                ' A name with no drive and no leading backslash is joined to the source folder, so
                ' LIB\A.INC with C:\POSTS\A.SRC becomes :INCLUDE=C:\POSTS\LIB\A.INC.
                CommandPath = BadBegin & DirPath & RightString
                PathLib = DirPath & RightString
                If Mid$(PathLib, 2, 1) <> ":" Then
                    PathLib = "?"
                End If
            End If
        End If
        ' BadPath is only ever set to 1 here, never cleared; the caller reports the missing file.
        BldSPath = Dir$(PathLib)
        If BldSPath = vbNullString Then
            BadPath = 1
        End If

    End Sub

    Public Sub Open_Errors()
        Dim rc As Object
        Dim MsgText, ErrorPath As String
        Dim recordCount As Int16 = 0
        Dim ErrorText As Object

        On Error GoTo OpenError
        ' Counts the lines of loadfile.err; more than one line is taken to mean the compiler
        ' reported errors.
        FileOpen(1, My.Application.Info.DirectoryPath & "\loadfile.err", OpenMode.Input)
        Do Until EOF(1)
            ErrorText = LineInput(1)
            recordCount = recordCount + 1
        Loop
        FileClose(1)
        If recordCount > 1 Then
            Me.Hide()
            Dim ContinueFlag As Int16 = MsgBox("The compiler found errors, do you want to view them?", MsgBoxStyle.YesNo, "Error - in Open_Errors")
            If ContinueFlag = vbYes Then
                ' GetWindowsDirectory writes the path and a terminating null into the blank
                ' buffer; RTrim removes the trailing spaces and leaves the null last, and dropping
                ' the last character removes it, so C:\WINDOWS plus a null becomes C:\WINDOWS.
                MsgText = Space$(255)
                GetWindowsDirectory(MsgText, Len(MsgText))
                MsgText = RTrim$(MsgText)
                recordCount = Len(MsgText)
                ErrorPath = Strings.Left(MsgText, recordCount - 1)
                ErrorPath = ErrorPath & "\" & "notepad.exe " & My.Application.Info.DirectoryPath & "\loadfile.err"
                ' Shell starts Notepad with the error file and returns without waiting, so the
                ' program then ends while Notepad stays open.
                rc = Shell(ErrorPath, AppWinStyle.NormalFocus)
            End If

        Else
            Me.Hide()
            MsgBox(SourcePath & " - Post compiled successfully!", MsgBoxStyle.Information, "No errors")
            End
        End If
        End
OpenError:
        ' Reached when loadfile.err cannot be opened or read.
        MsgBox("Could not open - " & My.Application.Info.DirectoryPath & "\loadfile.err - Program will not exit", MsgBoxStyle.Critical, "Error - in Open_Errors")
        End
    End Sub

End Class
