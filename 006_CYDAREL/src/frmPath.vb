Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPath
    Inherits System.Windows.Forms.Form

    Private Sub cmdBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse.Click
        Dim RenPath As String = ""
' Label at the start of the dialog setup.
Err_Ren:
        On Error GoTo Err_Handler
        'If the path is traverse go to set file extension and set file dialogue box
        Dim LibExt As String = UCase(VB.Right(txtRename.Text, 3))
        Dim RenLoc As Integer = Len(Path)
        Dim NewLib As String
        'Set the initial libary properties
        dlgRenameOpen.Filter = ""
        dlgRenameOpen.InitialDirectory = ""
        dlgRenameOpen.DefaultExt = "LIB"
        If LibExt = "LIB" Then
            dlgRenameOpen.Filter = "Library Files (*.LIB)|*.LIB"
            ' Path must be at least 3 characters. Its extension is swapped for LIB, e.g.
            ' "C:\X\ABC.T32" (12 chars) keeps 9, "C:\X\ABC.", and becomes "C:\X\ABC.LIB".
            NewLib = VB.Left(Path, RenLoc - 3)
            NewLib = UCase(NewLib & "LIB")
            dlgRenameOpen.FileName = NewLib
            dlgRenameOpen.InitialDirectory = NewLib
            'The common or mill and lathe master lib does not follow the naming rules so the initial directory is supplied as well as the file name.
            If GenName = "MILL.LIB" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                NewLib = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.LIB")
                dlgRenameOpen.FileName = NewLib
            End If
            If GenName = "LATHE.LIB" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                NewLib = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.LIB")
                dlgRenameOpen.FileName = NewLib
            End If
        End If
        'If the tool file is looked for then verify if it is zenronex or oreno and supply the directory although it will not be use this time because the tool 
        'file does not exist in the dialogue.  The real problem is to get the initial directory to correspond to the controller type. 
        If LibExt = "T32" Then
            ' Only the exact names FANUCT and OKUMAL get the lathe tool file; every other
            ' controller, empty included, gets the mill one.
            If Controller <> "FANUCT" And Controller <> "OKUMAL" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                NewLib = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.T32")
            Else
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                NewLib = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.T32")
            End If
            dlgRenameOpen.DefaultExt = "T32"
            dlgRenameOpen.Filter = "Tool Files (*.T32)|*.T32"
            dlgRenameOpen.FileName = NewLib
        End If
        If LibExt = "T99" Then
            If Controller <> "FANUCT" And Controller <> "OKUMAL" Then
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                NewLib = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.T99")
            Else
                dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
                NewLib = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.T99")
            End If
            dlgRenameOpen.DefaultExt = "T99"
            dlgRenameOpen.Filter = "Tool Files (*.T99)|*.T99"
            dlgRenameOpen.FileName = NewLib
        End If

        ' Each branch sets at most one filter, so index 1 is the only entry.
        dlgRenameOpen.FilterIndex = 1
        If dlgRenameOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        dlgRenameOpen.FileName = Replace(dlgRenameOpen.FileName, "/", "\")
        RenPath = dlgRenameOpen.FileName
        If RenPath <> "" Then
            ' The first nine characters of the current text are kept as a prefix and the chosen
            ' path is appended, e.g. "ABCDEFGHI" + "C:\P\X.LIB".
            Dim NewCore As String = VB.Left(txtRename.Text, 9)
            NewCore = NewCore & RenPath
            txtRename.Text = UCase(NewCore)
            txtRename.Refresh()
        End If
        Exit Sub
Err_Handler:
        ' Error 32755 just ends the sub; any other error also ends it without retrying.
        If Err.Number = 32755 Then
        Else
            On Error GoTo 0
            On Error Resume Next
            Exit Sub
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click

        ' Only Cancel sets BadPath to 2; OK leaves it unchanged.
        BadPath = 2
        ' Hidden rather than closed, so the form and its values stay available. Ends ShowDialog as
        ' Hide does under .NET; Mono needs the result set.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Output mode empties the file first. SaveFiles is read from index 1 up to the "Done" entry or
    ''' 10000 lines, and line LineCount is replaced by the text box.
    ''' </summary>
    Private Sub cmdRenameOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRenameOK.Click
        Dim [Lib] As String = Path
        Dim Inc As Integer
        FileOpen(2, [Lib], OpenMode.Output)
        For Inc = 1 To 10000
            If SaveFiles(Inc) <> "Done" Then
                If Inc = LineCount Then
                    PrintLine(2, txtRename.Text)
                Else
                    PrintLine(2, SaveFiles(Inc))
                End If
            Else
                Exit For
            End If
        Next Inc
        FileClose(2)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Hide()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Unknown Preferences values fall back to English. Any error shows the last line read in a
    ''' message box titled with Path.
    ''' </summary>
    Sub LoadLanguage()
        On Error GoTo Err_Sub
        Dim FullLine As String = ""
        ' default language english
        Dim Filename As String = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
        Dim LangFileNumber As Short
        Select Case Preferences
            Case "English"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_english.lng")
            Case "German"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_German.lng")
            Case "French"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_French.lng")
            Case "Italian"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Italian.lng")
            Case "Spanish"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng")
            Case "Finnish"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng")
            Case "Swedish"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng")
            Case "Norwegian"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng")
            Case "Chinese"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng")
            Case "Japanese"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng")
            Case "Korean"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Korean.lng")
            Case "Turkish"
                Filename = (My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng")
            Case Else
                'do nothing use english default
        End Select
        LangFileNumber = 0
        FileOpen(1, Filename, OpenMode.Input)
        LangFileNumber = 1
        Do Until EOF(1)
            FullLine = LineInput(1)
            ' The five lines after the ":0521:" marker must come in this order: title, OK, Cancel,
            ' lblRename2, lblRename.
            If VB.Left(FullLine, 6) = ":0521:" Then
                Exit Do
            End If
        Loop
        ' Label text starts at column 15; the first 14 characters of each line are skipped. Without
        ' the marker the title is left as it is.
        If VB.Left(FullLine, 6) = ":0521:" Then Me.Text = Mid(FullLine, 15)
        FullLine = LineInput(1)
        cmdRenameOK.Text = Mid(FullLine, 15)
        FullLine = LineInput(1)
        cmdCancel.Text = Mid(FullLine, 15)
        FullLine = LineInput(1)
        lblRename2.Text = Mid(FullLine, 15)
        FullLine = LineInput(1)
        lblRename.Text = Mid(FullLine, 15)

        FileClose(1)
        Exit Sub
Err_Sub:
        If LangFileNumber = 1 Then FileClose(1)
        MsgBox(FullLine, MsgBoxStyle.Information, Path)
        Exit Sub
    End Sub

    Private Sub frmPath_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Overrides the designer setting so the caption help button is not shown.
        HelpButton = False
        LoadLanguage()
        Exit Sub
    End Sub
End Class
