' Lets the user pick a .SRC source file and checks its first line for a supported machine tag. It
' then either builds a lathe post inside this form or hands off to a separate machine executable.
' OpenFile drives the flow: it stores the chosen file in Path, then calls UpdateMenu and
' CheckSource, and uses the BadPath result to stop or reopen the dialog. A "*FANUCT" line runs the
' Insert and Calc steps in order on the shared Path, OldSource and PostName state. Tags found in
' MillArray or LatheArray are written to a postinfo file for the launched program, and then the
' application ends.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
    Public Sub FileExists()

        Dim FName As String

        FName = "post.exe"

        txtHeaderCode.Text = ""
        ' Dir returns an empty string when post.exe is not found in the current directory, so the
        ' box shows False in that case and True otherwise.
        txtHeaderCode.Text = IIf(Dir(Trim(FName)) <> "", True, False)

    End Sub
    Public Sub LoadPostTemplate()

    End Sub
    Public Sub OpenFile()

        Dim Line As String
        Dim RetVal As Integer

' L1 is the retry point: a CheckSource result of 2 or an unrecognised first line comes back here
' and shows the dialog again.
L1:     dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
        dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
        dlgOpenOpen.FilterIndex = 1
        On Error GoTo CancelButton
        If dlgOpenOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
        Path = dlgOpenOpen.FileName
        UpdateMenu()
        Call FileOpen(1, Path, OpenMode.Input)
        On Error GoTo BadFile
        ' Only the first line is read, because it holds the machine tag that decides the rest of
        ' the flow.
        Line = LineInput(1)
        FileClose(1)

        Call CheckSource()
        If BadPath = 3 Then
            Exit Sub
        ElseIf BadPath = 2 Then
            GoTo L1
        End If

        ' These tests compare prefixes only, so a line such as "*FANUCT extra" is accepted here.
        ' The branches below match whole lines, so such a line falls through to Exit Sub and
        ' nothing is launched.
        Dim MFileAccept As Short = 0
        If Microsoft.VisualBasic.Left(Line, 5) = "*CINM" Then
            MFileAccept = 1
        End If
        If Microsoft.VisualBasic.Left(Line, 7) = "*FADALM" Then
            MFileAccept = 1
        End If
        If Microsoft.VisualBasic.Left(Line, 7) = "*FANUCM" Then
            MFileAccept = 1
        End If
        If Microsoft.VisualBasic.Left(Line, 4) = "*HHM" Then
            MFileAccept = 1
        End If
        If Microsoft.VisualBasic.Left(Line, 9) = "*SIEMENSM" Then
            MFileAccept = 1
        End If
        If Microsoft.VisualBasic.Left(Line, 7) = "*FANUCT" Then
            MFileAccept = 1
        End If
        If Microsoft.VisualBasic.Left(Line, 7) = "*OKUMAL" Then
            MFileAccept = 1
        End If
        If Microsoft.VisualBasic.Left(Line, 9) = "*SIEMENST" Then
            MFileAccept = 1

        End If

        If MFileAccept = 0 Then
            MsgBox(Msg2, , Msg12)
            GoTo L1
        End If

        If Line = "*FANUCT" Then
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Text = Path
            Dim PlenNum As Short
            PlenNum = Len(Path)
            OldSource = Path
            PostName = Path
            Call InsertHeader()
            Call InsertLathe()
            Call InsertSections()
            Call CalcInitCodes()
            Call CalcResetReg()
            Call CalcGcodeMcode()


            Me.Cursor = System.Windows.Forms.Cursors.Default

        Else
            For a As Integer = 1 To 31
                If Line = "*" & MillArray(a) Then
                    Dim aa As String
                    ' The first two characters of Path are written as the third line of postinfo.
                    ' For example, "C:\jobs\part.SRC" gives "C:".
                    aa = Microsoft.VisualBasic.Left(Path, 2)

                    On Error GoTo CancelButton
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, aa)
                    FileClose(1)
                    Dim Pfile As String
                    ' HHM maps to Heidenm.exe, and any other tag X gives X.exe in the application
                    ' folder.
                    If MillArray(a) <> "HHM" Then
                        Pfile = My.Application.Info.DirectoryPath & "\" & MillArray(a) & ".exe"
                    Else
                        Pfile = My.Application.Info.DirectoryPath & "\Heidenm.exe"
                    End If
                    txtMachCode.Text = Pfile
                    ' End follows the launch and stops this application, so no later array entry
                    ' is ever checked.
                    RetVal = Shell(System.IO.Path.GetFullPath(Pfile), 1)
                    End
                End If
            Next a

            For a1 As Integer = 1 To 2
                If Line = "*" & LatheArray(a1) Then
                    Dim aa As String
                    aa = Microsoft.VisualBasic.Left(Path, 2)
                    On Error GoTo CancelButton
                    FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
                    PrintLine(1, Path)
                    PrintLine(1, aa)
                    FileClose(1)
                    Dim Pfile As String
                    Pfile = My.Application.Info.DirectoryPath & "\" & LatheArray(a1) & ".exe"
                    txtMachCode.Text = Pfile
                    RetVal = Shell(System.IO.Path.GetFullPath(Pfile), 1)
                    End
                End If
            Next a1

        End If
        Exit Sub
' Closing file 1 here releases a handle that may have been left open when the error struck.
CancelButton:
        FileClose(1)
        MsgBox(Msg1, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Msg11)
        Exit Sub

' A failed read shows the message and resumes at FileClose with Line still empty. The tag test
' then rejects it, and the dialog reopens.
BadFile:
        MsgBox(Msg1, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, Msg11)
        Resume Next

    End Sub
End Class
