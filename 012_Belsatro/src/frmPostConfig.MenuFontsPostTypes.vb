' Checks a command path for an existing file, fills the File menu from univ.ini, turns stored ini
' strings into font and color settings, and fills the type name arrays. Results go into fields
' that these methods do not declare, such as BadPath, GenName, SourcePath, the Save* font and
' color values, MillArray and LatheArray. LoadFonts needs SFontSize, SFontStyle, SFont, SBack and
' SFore filled beforehand, each with its value starting at character 22. FilesExist reports its
' outcome through BadPath and may open frmPath modally before it returns.
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    Public Sub FilesExist()
        ' Pupose:  Checks to see if the MT product is installed.

        On Error GoTo FileErr

        Dim StartLng As Integer
        Dim TmpCommandPath$
        Dim FileLoop$
        Dim j As Integer
        StartLng = Len(CommandPath)                  ' Get length of the CommandPath String String(PATH)
        TmpCommandPath = Strings.Left(CommandPath, 1)           ' Temp Command Path = LEFT 1 of Command Path String
        ' Keeps everything after the first 9 characters, so a 20-character CommandPath leaves its
        ' last 11; this replaces the value set just above.
        TmpCommandPath = Strings.Right(CommandPath, StartLng - 9) ' Temp Command Path = RIGHT (Length-9) of Command Path String (XXXX.EXE)
        ' Dir$ returns an empty string when nothing matches, which sends the code into the prompt
        ' at FileChk.
        FileLoop$ = Dir$(TmpCommandPath, vbNormal)
        j = 0
        ' The upper-cased copy makes the suffix tests below case-insensitive; GenName stays empty
        ' unless the path ends in one of the two library names.
        SourcePath = UCase$(TmpCommandPath)
        GenName = ""
        If Strings.Right(SourcePath, 8) = "MILL.LIB" Then
            GenName = "MILL.LIB"
        End If
        If Strings.Right(SourcePath, 9) = "LATHE.LIB" Then
            GenName = "LATHE.LIB"
        End If
FileChk:
        ' An empty result sets BadPath to 1 and opens frmPath modally with SPath, so the caller
        ' resumes only after that dialog closes.
        If FileLoop$ = "" Then                       ' See if there is a filename defined
            BadPath = 1                                ' If not, inform user and stay
            frmPath.txtRename.Text = SPath
            frmPath.ShowDialog()
        End If
        Exit Sub
FileErr:
        ' Error 52 is treated like a missing file, so the handler clears it and reuses the same
        ' prompt path instead of reporting it.
        If Err.Number = 52 Then                   ' File IO error
            Err.Clear()
            FileLoop$ = ""
            GoTo FileChk
        Else
            ' Any other error sets BadPath to 2 and shows only the error number, with no prompt.
            BadPath = 2
            MsgBox(Err.Number, MsgBoxStyle.Critical, "FilesExist")
        End If

    End Sub
    Public Sub LoadMenu()

        ' Loads File menu filenames if any have been defined.

        Dim m As Integer
        Dim UFile$
        Dim Temp(3) As String

        ' univ.ini is read from the application folder, not the current directory.
        UFile$ = My.Application.Info.DirectoryPath & "\" & "univ.ini" ' Get the user file name with full path
        On Error GoTo bye
        ' The handler shows the message once, closes the file and leaves, so no entry is shown.
        FileOpen(1, UFile$, OpenMode.Input) ' Open the file
        Dummy = LineInput(1) ' Skip the first fourteen lines of univ.ini
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Dummy = LineInput(1)
        Temp(0) = LineInput(1)
        Temp(1) = LineInput(1)
        Temp(2) = LineInput(1)
        Temp(3) = LineInput(1)
        FileClose(1) ' Close file
        For m = 0 To 3 ' Loop for each File?
            ' A line reading exactly "File" leaves that slot hidden and moves to the next index,
            ' so later slots can still appear.
            If Temp(m) = "File" Then GoTo Bottom
            ' Each index feeds one fixed menu item, and the separator barFile7 is shown as soon as
            ' any entry is shown.
            If m = 0 Then
                mnuFileArray1.Text = Temp(m)
                mnuFileArray1.Visible = True
                barFile7.Visible = True
            End If
            If m = 1 Then
                mnuFileArray2.Text = Temp(m)
                mnuFileArray2.Visible = True
                barFile7.Visible = True
            End If
            If m = 2 Then
                mnuFileArray3.Text = Temp(m)
                mnuFileArray3.Visible = True
                barFile7.Visible = True
            End If
            If m = 3 Then
                mnuFileArray4.Text = Temp(m)
                mnuFileArray4.Visible = True
                barFile7.Visible = True
            End If
Bottom:
        Next m
        Exit Sub
bye:
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        FileClose(1)
        Exit Sub

    End Sub
    Public Sub LoadFonts()

        Dim Convert As Integer
        Dim Temp As Short
        Dim Ctemp As String
        Dim BackNum As Integer
        Dim BackString As String
        Dim ForeString As String

        'get font size from ini string

        Temp = Len(SFontSize)
        ' Mid from position 22 to the end drops a 21-character prefix, so a 23-character string
        ' yields its last 2 characters, such as "12".
        Ctemp = Mid(SFontSize, 22, Temp)
        ' Only the listed sizes are accepted; any other text leaves SaveFontSize at its earlier
        ' value.
        If Ctemp = "8" Then
            SaveFontSize = 8
        End If
        If Ctemp = "9" Then
            SaveFontSize = 9
        End If
        If Ctemp = "10" Then
            SaveFontSize = 10
        End If
        If Ctemp = "11" Then
            SaveFontSize = 11
        End If
        If Ctemp = "12" Then
            SaveFontSize = 12
        End If
        If Ctemp = "14" Then
            SaveFontSize = 14
        End If
        If Ctemp = "16" Then
            SaveFontSize = 16
        End If
        If Ctemp = "18" Then
            SaveFontSize = 18
        End If
        If Ctemp = "20" Then
            SaveFontSize = 20
        End If
        If Ctemp = "22" Then
            SaveFontSize = 22
        End If
        If Ctemp = "24" Then
            SaveFontSize = 24
        End If
        If Ctemp = "26" Then
            SaveFontSize = 26
        End If
        If Ctemp = "28" Then
            SaveFontSize = 28
        End If
        If Ctemp = "36" Then
            SaveFontSize = 36
        End If
        If Ctemp = "48" Then
            SaveFontSize = 48
        End If
        If Ctemp = "72" Then
            SaveFontSize = 72
        End If

        'get font style from ini string

        Temp = Len(SFontStyle)
        Ctemp = Mid(SFontStyle, 22, Temp)
        ' Style text other than "0" to "3" leaves SaveFontStyle unchanged.
        If Ctemp = "0" Then
            SaveFontStyle = 0
        End If
        If Ctemp = "1" Then
            SaveFontStyle = 1
        End If
        If Ctemp = "2" Then
            SaveFontStyle = 2
        End If
        If Ctemp = "3" Then
            SaveFontStyle = 3
        End If

        'get font name from ini string

        Temp = Len(SFont)
        Ctemp = Mid(SFont, 22, Temp)
        ' The font name is kept exactly as read, with no check.
        SaveFont = Ctemp

        '- get colors from ini string
        Temp = Len(SBack)
        BackString = Mid(SBack, 22, Temp)
        Temp = Len(SFore)
        ForeString = Mid(SFore, 22, Temp)
        ' One pass handles the background string and the second the foreground string, sharing the
        ' single match chain for "0" to "15".
        For Convert = 1 To 2
            If Convert = 1 Then Ctemp = BackString
            If Convert = 2 Then Ctemp = ForeString
            ' BackNum is not reset between passes, so an unmatched foreground string takes the
            ' background's number; an unmatched background gets 0, the Integer default.
            If Ctemp = "0" Then BackNum = 0
            If Ctemp = "1" Then BackNum = 1
            If Ctemp = "2" Then BackNum = 2
            If Ctemp = "3" Then BackNum = 3
            If Ctemp = "4" Then BackNum = 4
            If Ctemp = "5" Then BackNum = 5
            If Ctemp = "6" Then BackNum = 6
            If Ctemp = "7" Then BackNum = 7
            If Ctemp = "8" Then BackNum = 8
            If Ctemp = "9" Then BackNum = 9
            If Ctemp = "10" Then BackNum = 10
            If Ctemp = "11" Then BackNum = 11
            If Ctemp = "12" Then BackNum = 12
            If Ctemp = "13" Then BackNum = 13
            If Ctemp = "14" Then BackNum = 14
            If Ctemp = "15" Then BackNum = 15
            If Convert = 1 Then SaveBackColor = BackNum
            If Convert = 2 Then SaveForeColor = BackNum
        Next

    End Sub

    Public Sub TypeArray()

        ' Index 0 of each array is never set here; MillArray uses indices 1 to 31 and LatheArray
        ' only index 1.
        MillArray(1) = "ABM"
        MillArray(2) = "ANILAMM"
        MillArray(3) = "BANDITM"
        MillArray(4) = "BPM"
        MillArray(5) = "DELTAM"
        MillArray(6) = "CENTURM"
        MillArray(7) = "CINM"
        MillArray(8) = "DIALOGM"
        MillArray(9) = "DENFORM"
        MillArray(10) = "DYNAM"
        MillArray(11) = "EMCOM"
        MillArray(12) = "FANUCM"
        MillArray(13) = "GEM"
        MillArray(14) = "GLM"
        MillArray(15) = "HHM"
        MillArray(16) = "HAASM"
        MillArray(17) = "HURCOM"
        MillArray(18) = "MAZAKM"
        MillArray(19) = "MELDASM"
        MillArray(20) = "MOOGM"
        MillArray(21) = "OKUMAM"
        MillArray(22) = "SIEMENSM"
        MillArray(23) = "SERVOM"
        MillArray(24) = "LIGHTM"
        MillArray(25) = "TIGERM"
        MillArray(26) = "TOSNUCM"
        MillArray(27) = "TRAKM"
        MillArray(28) = "YASNACM"
        MillArray(29) = "FADALM"
        MillArray(30) = "FANUCT"
        MillArray(31) = "OKUMAL"
        LatheArray(1) = "SIEMENST"

    End Sub

End Class
