Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form

    Public Sub SaveSourceAs()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' This is the essential subroutine for saving the Post file as what its library (.LIB) also points to.
        '
        ' Lines that end in "<EOL>*" are split, so that the "*" stands on a line of its own.
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim MyLib, CrSLib, FirstLib As String
        Dim TempString As String = ""
        Dim Response As String
        Dim Columns, Columns2 As Short
        Dim idx As Integer
        Dim idxx, idxxx As String
        Dim Filler As String
        Dim KW, Kw1 As String
        Dim LibraryDir As String = ""

        Path = Control
        ' With an empty Control nothing is saved and the sub falls through to its exit.
        If Path <> "" Then
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' PRODUCE /BELSATRO OUTPUT
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Text = Path

            'When spring cleaning...LOAD ALL HERE
            LoadHeader()
            LoadMachine()
            LoadLatheOperations() : LoadMillOperations() : LoadDrillOperations()
            LoadPostOperations()
            LoadSetupQuestions() : LoadSetupPresets() : LoadLatheSections()
            LoadMillSections() : LoadINITCODESMisc() : LoadGMcodeArrays()
33:
            ' Label 33 sits after the Load calls, so a refused or declined name comes back here
            ' and reopens the dialog without reloading the settings.
            TempString = ""
            LibraryDir = ""
            'Save File Dialog
            If OldSource = "" Then OldSource = Control
            dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
            dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
            dlgSaveAsSave.FilterIndex = 1
            ' The existence check below asks its own question, so the dialog's prompt is turned
            ' off.
            dlgSaveAsSave.OverwritePrompt = False
            ' Any error while the dialog is shown ends the save without writing anything.
            On Error GoTo dlgSaveAsSaveError
            If dlgSaveAsSave.ShowDialog() = DialogResult.Cancel Then
                Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")
            ' Names containing "&" are refused and the dialog is shown again.
            If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) <> 0 Then
                MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
                GoTo 33
            End If
            Path = dlgSaveAsSave.FileName
            '''''''
            '****************************************************
            ' This section makes sure that the file doesn't exist
            ' If the file exists, then it asks if you want to over write it
            '****************************************************
            On Error GoTo dlgfilecheck2Error
            ' A file that opens, even an empty one, counts as existing and needs a Yes to be
            ' overwritten, while No goes back to the dialog. If the open fails, the jump to
            ' dlgfilecheck2Error carries on with the save.
            FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
            If Not EOF(1) Then KW = LineInput(1)
            FileClose(1)
            idx = MsgBox(Msg3 & Path & vbCrLf & vbCrLf & Msg33, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Msg13)
            If idx = MsgBoxResult.Yes Then
            Else
                GoTo 33
            End If

' This label is reached both after Yes and by the error jump when the file does not exist.
dlgfilecheck2Error:   'If it doesn't exist, you get invited to continue.
            ' The error jump leaves its handler active, so it is reset before the save goes on.
            On Error GoTo -1
            On Error GoTo SavingError
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            Text = Path

            Post = ""
            Post = "*BELSATRO" & vbCrLf
            ' Header entries are joined with no separator, so each one must carry its own line
            ' break. Empty entries among 1 to 50 are skipped.
            For idx = 1 To 50
                If Header(idx) <> "" Then Post = Post & Header(idx)
            Next

            Post = Post & Machine

            '###########################################################
            '##  Work with the Original SRC file here
            '###########################################################

            ' Get the path in "MyLib" to the Library file
            Columns = Len(dlgSaveAsSave.FileName)
            Columns2 = Len(dlgSaveAsSave.FileName)
            ' This assumes a three-character extension: "C:\Posts\LATHE1.SRC" becomes
            ' "C:\Posts\LATHE1.LIB".
            CrSLib = VB.Left(dlgSaveAsSave.FileName, Columns2 - 3)
            CrSLib = CrSLib & "LIB"

            FirstLib = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

            ' Columns and Columns2 both hold the length of the chosen file name, so this takes
            ' zero characters and MyLib is empty. idxx below is then just CrSLib, the full library
            ' path.
            MyLib = VB.Left(dlgSaveAsSave.FileName, Columns - Columns2)

            'Get only the library location for directory Source file "LibraryDir"
            Dim DirInfo As IO.FileInfo
            DirInfo = New IO.FileInfo(dlgSaveAsSave.FileName)
            LibraryDir = DirInfo.DirectoryName
            LibraryDir = LibraryDir & "\"
            idx = Len(LibraryDir)
            ' LibraryDir is the folder plus "\", so this keeps only the file name. With
            ' "C:\Posts\" (9) and a 19-character name it takes 10 characters, "LATHE1.SRC", and
            ' the next lines make it "LATHE1.LIB".
            NewPostLibPath = VB.Right(dlgSaveAsSave.FileName, Columns2 - idx)
            idx = Len(NewPostLibPath)
            NewPostLibPath = VB.Left(NewPostLibPath, idx - 3)
            NewPostLibPath = NewPostLibPath & "LIB"
            ' The :LIBRARY= lines below use the New...LibPath values as they stand after
            ' ConvertLibraryPath, which runs after these two are set.
            NewSavePostPath = CrSLib

            'Replace LIB path
            ConvertLibraryPath()

            ' Filler heads the library block once. The :LIBRARY= lines always follow in this
            ' order: the probe library when probing, the multi-turret library unless 2-axis, this
            ' post's library, then the general library.
            Filler = "*----------------------------------------------------------" & vbCrLf
            Filler = Filler & "* Define   L I B R A R I E S" & vbCrLf
            Filler = Filler & "*----------------------------------------------------------" & vbCrLf

            'Here we..save a Post ONLY or PART OF a Multi-Turret Post
            If Not chkProbing.Checked Then
                If Not opt2Axis.Checked Then
                    Post = Post & Filler & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf
                    Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                    & ":LIBRARY=" & NewGeneralLibPath & vbCrLf
                Else
                    Post = Post & Filler & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                    & ":LIBRARY=" & NewGeneralLibPath & vbCrLf
                End If

            Else
                If Not opt2Axis.Checked Then
                    Post = Post & Filler & ":LIBRARY=" & NewProbeLibPath & vbCrLf
                    Post = Post & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf
                    Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                    & ":LIBRARY=" & NewGeneralLibPath & vbCrLf

                Else
                    Post = Post & Filler & ":LIBRARY=" & NewProbeLibPath & vbCrLf
                    Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                    & ":LIBRARY=" & NewGeneralLibPath & vbCrLf

                End If

            End If

            '1 3 5 6 7
            Post = Post & LatheOper & DrillOper & MillOper & PostOper & SetupQuestions

            '8 - 17
            Post = Post & SetupPresets

            ' 21 LATHESECTION
            Post = Post & LatheSections

            '22-25  'Milling
            Post = Post & MillSection

            'COMMON TO MILL OR LATHE (MISC) 2 - 4,  34,35,38,39,40,41
            ' APT PATTERN CYCLE
            Post = Post & MiscPostParam

            'sixty one gcodes
            Post = Post & GMcodeArrays

            FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
            ' From here on a failed step shows Msg1 and ends the save, so no file is rewritten with
            ' empty or partial content.
            On Error GoTo SavingError
            PrintLine(1, Post)
            FileClose(1)

            KW = ""
            Kw1 = ""

            ' Second pass over the file just written. Each line ending in "<EOL>*" loses its last
            ' character and is followed by a line holding only "*", e.g. "ABC<EOL>*" becomes
            ' "ABC<EOL>" and "*". The result replaces the file.
            FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
            On Error GoTo SavingError
            Do While Not EOF(1)
                KW = LineInput(1)
                ' Columns is a Short, so a line longer than 32767 characters overflows here.
                Columns = Len(KW)
                If VB.Right(KW, 6) = "<EOL>*" Then
                    KW = VB.Left(KW, Columns - 1)
                    Kw1 = Kw1 & KW & vbCrLf & "*" & vbCrLf
                Else
                    Kw1 = Kw1 & KW & vbCrLf
                End If
            Loop
            FileClose(1)
            FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
            On Error GoTo SavingError
            PrintLine(1, Kw1)
            FileClose(1)
            '###############################################################################
            '#### Get the Template file needed for the saved Library file

            '##############################################################
            '##############################################################
            '## Important I/O delineated
            '## Input = "MyLib" (Library to copy from)
            '## Output = "Idxx" (Library to paste to)

            idxx = MyLib & CrSLib  '"CrSLib" is the correct name of the Library to save to
            ' "TEMPLATE" makes this save copy the library from MasterLibraryFiles under the name
            ' in txtLibrary. The flag is then set to "NO_TEMPLATE", so later saves copy from the
            ' previous source's library instead.
            If Template = "TEMPLATE" Then
                '##############################################################
                '##############################################################
                '## Important I/O delineated
                '## Input = "idxxx" (Path to save library to) AND Template file
                '## Output = "MyLib" (new Library location and path)

                MyLib = FirstLib & txtLibrary.Text
                Template = "NO_TEMPLATE"  'doesn't exist
                idxxx = MyLib  'Ready template save as title (idxxx) for replacement and saving
            Else

                ' OldSource was set from Control when empty, so this is the previous source's path
                ' with its last three characters swapped for "LIB", e.g. "C:\Posts\OLD.SRC" gives
                ' "C:\Posts\OLD.LIB".
                Columns = Len(OldSource)
                MyLib = VB.Left(OldSource, Columns - 3)
                MyLib = MyLib & "LIB"
                idxxx = MyLib  'Ready template save as title (idxxx) for replacement and saving
            End If
            Response = "Yes"

            FileOpen(1, MyLib, OpenMode.Input, OpenAccess.Default, OpenShare.Default)  ' Tries to open the Supposed Library file.
            Do While Not EOF(1)         ' Loop until end of file.
                KW = LineInput(1)      ' Read line of data from the file.
                TempString = TempString & KW & vbCrLf
                If EOF(1) = True Then
                    Exit Do
                End If
            Loop
            FileClose(1)

            '##############################################################
            '##############################################################
            '## Important I/O delineated

            MyLib = idxx  'MyLib now HAS the same name as Input path (Lib) file and Post file
            '###################################################################################
            '#### Set txtLibrary.text to NewPostLibPath for viewing
            '# remove the leading ".\"
            Columns2 = Len(NewPostLibPath)
            ' Only the text box loses a leading ".\"; NewPostLibPath keeps it.
            If VB.Left(NewPostLibPath, 2) = ".\" Then
                txtLibrary.Text = VB.Right(NewPostLibPath, Columns2 - 2)
            Else
                txtLibrary.Text = NewPostLibPath
            End If
            txtLibrary.Refresh()

            ' The whole library was read into TempString before this Output open empties the
            ' target, so the copy still works when the library read and the one written are the
            ' same file. TempString ends in vbCrLf and PrintLine adds one more, so each copy ends
            ' with one more empty line than its source.
            FileOpen(1, MyLib, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
            PrintLine(1, TempString)
            FileClose(1)

            SaveKinFile()
            Module1.Control = Path
            OldSource = Path
            Cursor = System.Windows.Forms.Cursors.Default
        End If

' Normal completion also falls through to this label.
dlgSaveAsSaveError:
        Exit Sub
        '######################################################
SavingError:
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        FileClose(1)
        Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
    End Sub

    Public Sub SaveSource()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' This is the essential subroutine for saving the Post file as what its library (.LIB) also points to.
        '
        ' Lines that end in "<EOL>*" are split, so that the "*" stands on a line of its own.
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim MyLib, CrSLib, FirstLib As String
        Dim TempString As String = ""
        Dim Response As String
        Dim Columns, Columns2 As Short
        Dim idx As Integer
        Dim idxx, idxxx As String
        Dim Filler As String
        Dim KW, Kw1 As String
        Dim LibraryDir As String = ""

        Path = Control

        ' An empty Control means there is no current file, so a name is asked for. Otherwise the
        ' save goes to Skip and reuses the current name.
        If Path = "" Then
Again:
            TempString = ""
            LibraryDir = ""
            'Save File Dialog
            If OldSource = "" Then OldSource = Control
            ' OverwritePrompt is not set here, so the dialog keeps its last value, which is False
            ' once SaveSourceAs has run.
            dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
            dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
            dlgSaveAsSave.FilterIndex = 1
            ' Dialog errors jump to Out and end the save without writing.
            On Error GoTo Out
            If dlgSaveAsSave.ShowDialog() = DialogResult.Cancel Then
                Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")
            If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) <> 0 Then
                MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
                GoTo Again

            End If
            Path = dlgSaveAsSave.FileName

            '''''''
            '****************************************************
            ' This section makes sure that the file doesn't exist
            ' If the file exists, then it asks if you want to over write it
            '****************************************************
            On Error GoTo FileChanged
            ' This is the same existence check as in SaveSourceAs. Yes falls through to
            ' FileChanged, No reopens the dialog, and a failed open jumps to FileChanged.
            FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
            If Not EOF(1) Then KW = LineInput(1)
            FileClose(1)
            idx = MsgBox(Msg3 & Path & vbCrLf & vbCrLf & Msg33, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Msg13)
            If idx = MsgBoxResult.Yes Then
            Else
                GoTo Again
            End If
        Else
            GoTo Skip
        End If
FileChanged:   'If it doesn't exist, you get invited to continue.
        On Error GoTo -1
        On Error GoTo dlgFileOpenError2
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' PRODUCE /BELSATRO OUTPUT
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Text = Path

        'When spring cleaning...LOAD ALL HERE
        LoadHeader()
        LoadMachine()
        LoadLatheOperations() : LoadMillOperations() : LoadDrillOperations()
        LoadPostOperations()
        LoadSetupQuestions() : LoadSetupPresets() : LoadLatheSections()
        LoadMillSections() : LoadINITCODESMisc() : LoadGMcodeArrays()

        Post = ""
        Post = "*BELSATRO" & vbCrLf
        For idx = 1 To 50
            If Header(idx) <> "" Then Post = Post & Header(idx)
        Next
        Post = Post & Machine

        '###########################################################
        '##  Work with the Original SRC file here
        '###########################################################

        ' Get the path in "MyLib" to the Library file
        Columns = Len(dlgSaveAsSave.FileName)
        ' As in SaveSourceAs, both lengths are equal, so MyLib below is empty and the library goes
        ' to CrSLib.
        Columns2 = Len(dlgSaveAsSave.FileName)
        CrSLib = VB.Left(dlgSaveAsSave.FileName, Columns2 - 3)
        CrSLib = CrSLib & "LIB"

        FirstLib = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

        MyLib = VB.Left(dlgSaveAsSave.FileName, Columns - Columns2)

        'Get only the library location for directory Source file "LibraryDir"
        Dim DirInfo As IO.FileInfo
        DirInfo = New IO.FileInfo(dlgSaveAsSave.FileName)
        LibraryDir = DirInfo.DirectoryName
        LibraryDir = LibraryDir & "\"
        idx = Len(LibraryDir)
        NewPostLibPath = VB.Right(dlgSaveAsSave.FileName, Columns2 - idx)
        idx = Len(NewPostLibPath)
        NewPostLibPath = VB.Left(NewPostLibPath, idx - 3)
        NewPostLibPath = NewPostLibPath & "LIB"
        NewSavePostPath = CrSLib

        'Replace LIB path
        ConvertLibraryPath()

        Filler = "*----------------------------------------------------------" & vbCrLf
        Filler = Filler & "* Define   L I B R A R I E S" & vbCrLf
        Filler = Filler & "*----------------------------------------------------------" & vbCrLf

        'Here we..save a Post ONLY or PART OF a Multi-Turret Post
        If Not chkProbing.Checked Then
            If Not opt2Axis.Checked Then
                Post = Post & Filler & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf
                Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf
            Else

                Post = Post & Filler & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf

            End If
        Else
            If Not opt2Axis.Checked Then
                Post = Post & Filler & ":LIBRARY=" & NewProbeLibPath & vbCrLf
                Post = Post & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf
                Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf
            Else
                Post = Post & Filler & ":LIBRARY=" & NewProbeLibPath & vbCrLf

                Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf

            End If

        End If

        '1 3 5 6 7
        Post = Post & LatheOper & DrillOper & MillOper & PostOper & SetupQuestions
        '8 - 17
        Post = Post & SetupPresets
        ' 21 LATHESECTION
        Post = Post & LatheSections
        '22-25  'Milling
        Post = Post & MillSection

        'COMMON TO MILL OR LATHE (MISC) 2 - 4,  34,35,38,39,40,41
        ' APT PATTERN CYCLE
        Post = Post & MiscPostParam

        'sixty one gcodes
        Post = Post & GMcodeArrays

        FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        On Error GoTo dlgFileOpenError2
        PrintLine(1, Post)
        FileClose(1)

        KW = ""
        Kw1 = ""

        FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        On Error GoTo dlgFileOpenError2
        Do While Not EOF(1)
            KW = LineInput(1)
            Columns = Len(KW)
            If VB.Right(KW, 6) = "<EOL>*" Then
                KW = VB.Left(KW, Columns - 1)
                Kw1 = Kw1 & KW & vbCrLf & "*" & vbCrLf
            Else
                Kw1 = Kw1 & KW & vbCrLf
            End If
        Loop
        FileClose(1)
        FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        On Error GoTo dlgFileOpenError2
        PrintLine(1, Kw1)
        FileClose(1)
        '###############################################################################
        '#### Get the Template file needed for the saved Library file

        '##############################################################
        '##############################################################
        '## Important I/O delineated
        '## Input = "MyLib" (Library to copy from)
        '## Output = "Idxx" (Library to paste to)

        idxx = MyLib & CrSLib  '"CrSLib" is the correct name of the Library to save to
        If Template = "TEMPLATE" Then
            '##############################################################
            '##############################################################
            '## Important I/O delineated
            '## Input = "idxxx" (Path to save library to) AND Template file
            '## Output = "MyLib" (new Library location and path)

            MyLib = FirstLib & txtLibrary.Text
            Template = "NO_TEMPLATE"  'doesn't exist
            idxxx = MyLib  'Ready template save as title (idxxx) for replacement and saving
        Else

            Columns = Len(OldSource)
            MyLib = VB.Left(OldSource, Columns - 3)
            MyLib = MyLib & "LIB"
            idxxx = MyLib  'Ready template save as title (idxxx) for replacement and saving
        End If
        Response = "Yes"

        FileOpen(1, MyLib, OpenMode.Input, OpenAccess.Default, OpenShare.Default)  ' Tries to open the Supposed Library file.
        Do While Not EOF(1)         ' Loop until end of file.
            KW = LineInput(1)      ' Read line of data from the file.
            TempString = TempString & KW & vbCrLf
            If EOF(1) = True Then
                Exit Do
            End If
        Loop
        FileClose(1)

        '##############################################################
        '##############################################################
        '## Important I/O delineated

        MyLib = idxx  'MyLib now HAS the same name as Input path (Lib) file and Post file
        ' Unlike SaveSourceAs, the box gets the full library path here.
        txtLibrary.Text = CrSLib
        txtLibrary.Refresh()

        FileOpen(1, MyLib, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        PrintLine(1, TempString)
        FileClose(1)

        SaveKinFile()
        Cursor = System.Windows.Forms.Cursors.Default
        ' This skips the in-place branch below.
        GoTo Out
        ' END PRODUCE /BELSATRO OUTPUT
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        '###################################
Skip:
        ' If Path cannot be opened for input, the save still goes on under Path in this branch.
        On Error Resume Next
        FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)        ' Tries to open the source file.
        If Not EOF(1) Then KW = LineInput(1)           ' Read line of data from the file.
        FileClose(1)
        On Error GoTo dlgFileOpenError2

        ' Saving under the current name still needs a Yes; No ends the sub with nothing written.
        idx = MsgBox(Msg3 & Path & vbCrLf & vbCrLf & Msg33, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Msg13)
        If idx = MsgBoxResult.Yes Then
        Else
            Exit Sub
        End If

        Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' PRODUCE /BELSATRO OUTPUT
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Text = Path

        'When spring cleaning...LOAD ALL HERE
        LoadHeader()
        LoadMachine()
        LoadLatheOperations() : LoadMillOperations() : LoadDrillOperations()
        LoadPostOperations()
        LoadSetupQuestions() : LoadSetupPresets() : LoadLatheSections()
        LoadMillSections() : LoadINITCODESMisc() : LoadGMcodeArrays()

        TempString = ""
        LibraryDir = ""

        If OldSource = "" Then OldSource = Control
        Post = ""
        Post = "*BELSATRO" & vbCrLf
        For idx = 1 To 50
            If Header(idx) <> "" Then Post = Post & Header(idx)
        Next

        Post = Post & Machine

        '###########################################################
        '##  Work with the Original SRC file here
        '###########################################################

        ' Get the path in "MyLib" to the Library file
        Columns = Len(Path)
        ' CrSLib is taken as is from txtLibrary.Text, so the library keeps its current name rather
        ' than one derived from Path.
        Columns2 = Len(txtLibrary.Text)
        CrSLib = txtLibrary.Text

        FirstLib = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

        ' This drops as many characters from Path as txtLibrary.Text holds, so it yields only the
        ' folder when the library name is as long as the source file name. Example:
        ' "C:\Posts\LATHE1.SRC" (19) less "LATHE1.LIB" (10) leaves "C:\Posts\" (9), and the
        ' library is then written to "C:\Posts\LATHE1.LIB".
        MyLib = VB.Left(Path, Columns - Columns2)

        'Here we save a Post which ALSO SERVES AS it's OWN LIBRARY!

        NewPostLibPath = CrSLib
        ' Here NewSavePostPath is the source path, not the library path as in the other branches.
        NewSavePostPath = Path
        'Replace LIB path
        ConvertLibraryPath()

        Filler = "*----------------------------------------------------------" & vbCrLf
        Filler = Filler & "* Define   L I B R A R I E S" & vbCrLf
        Filler = Filler & "*----------------------------------------------------------" & vbCrLf

        'Here we..save a Post ONLY or PART OF a Multi-Turret Post
        If Not chkProbing.Checked Then
            If Not opt2Axis.Checked Then
                Post = Post & Filler & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf
                Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf
            Else
                Post = Post & Filler & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf

            End If

        Else
            If Not opt2Axis.Checked Then
                Post = Post & Filler & ":LIBRARY=" & NewProbeLibPath & vbCrLf
                Post = Post & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf
                Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf
            Else
                Post = Post & Filler & ":LIBRARY=" & NewProbeLibPath & vbCrLf
                Post = Post & ":LIBRARY=" & NewPostLibPath & vbCrLf _
                & ":LIBRARY=" & NewGeneralLibPath & vbCrLf

            End If

        End If

        '1 3 5 6 7
        Post = Post & LatheOper & DrillOper & MillOper & PostOper & SetupQuestions

        '8 - 17
        Post = Post & SetupPresets

        ' 21 LATHESECTION
        Post = Post & LatheSections

        '22-25  'Milling
        Post = Post & MillSection

        'COMMON TO MILL OR LATHE (MISC) 2 - 4,  34,35,38,39,40,41
        ' APT PATTERN CYCLE
        Post = Post & MiscPostParam

        'sixty one gcodes
        Post = Post & GMcodeArrays

        FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        On Error GoTo dlgFileOpenError2
        PrintLine(1, Post)
        FileClose(1)

        KW = ""
        Kw1 = ""

        FileOpen(1, Path, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        On Error GoTo dlgFileOpenError2
        Do While Not EOF(1)
            KW = LineInput(1)      ' Read line of data from the file.
            Columns = Len(KW)
            If VB.Right(KW, 6) = "<EOL>*" Then
                KW = VB.Left(KW, Columns - 1)
                Kw1 = Kw1 & KW & vbCrLf & "*" & vbCrLf
            Else
                Kw1 = Kw1 & KW & vbCrLf
            End If
        Loop
        FileClose(1)
        FileOpen(1, Path, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        On Error GoTo dlgFileOpenError2
        PrintLine(1, Kw1)
        FileClose(1)
        '###############################################################################
        '#### Get the Template file needed for the saved Library file.

        '##############################################################
        '##############################################################
        '## Important I/O delineated
        '## Input = "MyLib" (Library to copy from)
        '## Output = "Idxx" (Library to paste to)

        idxx = MyLib & CrSLib  '"CrSLib" is the correct name of the Library to save to
        If Template = "TEMPLATE" Then
            '##############################################################
            '##############################################################
            '## Important I/O delineated
            '## Input = "idxxx" (Path to save library to) AND Template file
            '## Output = "MyLib" (new Library location and path)

            MyLib = FirstLib & txtLibrary.Text
            Template = "NO_TEMPLATE"  'doesn't exist
            idxxx = MyLib  'Ready template save as title (idxxx) for replacement and saving
        Else

            Columns = Len(OldSource)
            MyLib = VB.Left(OldSource, Columns - 3)
            MyLib = MyLib & "LIB"
            idxxx = MyLib  'Ready template save as title (idxxx) for replacement and saving
        End If

        Response = "Yes"

        ' As in SaveSourceAs, the library is read in full before the target is opened for Output,
        ' so the two may be the same file.
        FileOpen(1, MyLib, OpenMode.Input, OpenAccess.Default, OpenShare.Default)  ' Tries to open the Supposed Library file.
        Do While Not EOF(1)         ' Loop until end of file.
            KW = LineInput(1)      ' Read line of data from the file.
            TempString = TempString & KW & vbCrLf
            If EOF(1) = True Then
                Exit Do
            End If
        Loop
        FileClose(1)        ' Close file.

        '##############################################################
        '##############################################################
        '## Important I/O delineated

        MyLib = idxx  'MyLib now HAS the same name as Input path (Lib) file and Post file
        txtLibrary.Text = CrSLib
        txtLibrary.Refresh()

        ' Create the file under the given name.
        FileOpen(1, MyLib, OpenMode.Output, OpenAccess.Default, OpenShare.Default)   ' open file.
        PrintLine(1, TempString)               ' Write tempstring to new file
        FileClose(1)                      ' Close file.

        SaveKinFile()
        Cursor = System.Windows.Forms.Cursors.Default

' This label is reached by the dialog error jump and by the normal end of both branches.
Out:

        Exit Sub

dlgFileOpenError2:

        ' This shows Msg1 and ends the save, so no file is rewritten with empty or partial content.
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        FileClose(1)
        Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
    End Sub
End Class
