' Lets the user pick a .SRC post source file, checks its first line against known controller
' header prefixes, and then either loads it into this form or hands it to a separate executable.
' Only a first line exactly equal to *HHM is loaded here: the form is filled by a fixed sequence
' of Insert, Calc and Load calls, and a matching .kin file beside the source, if present, supplies
' axis, spindle, rotary, base point and simulator settings. A first line equal to * followed by a
' MillArray entry instead writes a postinfo file, starts that entry's .exe from the application
' folder and ends this program. File number 1 is reused for every read and write, so each file is
' closed before the next one is opened.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control loops back to TryAgain when the header is unknown or CheckSource reports BadPath 2,
    ''' so the user can choose another file without leaving the method.
    ''' </summary>
    Public Sub OpenFile()
        Dim i As Integer
        Dim Start As String
        Dim FileLocation As String
        Dim k As Integer
        Dim PathLen As Short
        Dim iPathLen As Short
        Dim sKinFile As String
        Dim sKinPath As String
        Dim MatchFound As Short

TryAgain: 'if msgbox on saving come here
		dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
		dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
		dlgOpenOpen.FilterIndex = 1
        ' Until the source has been opened, any error leaves the method silently; a cancelled
        ' dialog leaves an empty file name, FileOpen then fails, and the method ends here. Looping
        ' back through TryAgain reinstates this handler after ErrorHandler2 has replaced it.
        On Error GoTo ErrHandler
		dlgOpenOpen.FileName = ""
		dlgOpenOpen.ShowDialog()
        ' Forward slashes become backslashes so the drive prefix and the .kin name built later
        ' come from a Windows-style path.
        dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
        ' Path and the menu are updated before the file is read, so they already show a file that
        ' may still be rejected below.
        Path = dlgOpenOpen.FileName
        UpdateMenu()
        'code to load new template of file to be post edited


        FileOpen(1, Path, OpenMode.Input)

        ' From here on an error shows Msg1 and Resume Next continues with the following statement;
        ' a one-line source, for example, makes the second read fail, the message appears, and the
        ' file is still closed.
        On Error GoTo ErrorHandler2
        Start = LineInput(1)
        'code to check first line
        
        HiedenhainStyle = LineInput(1)
        FileClose(1)

        ' The header is accepted if it begins with any of these prefixes; Left is used, so a
        ' longer header such as *FANUCMX also passes.
        MatchFound = 0
        If VB.Left(Start, 5) = "*CINM" Then MatchFound = 1
        If VB.Left(Start, 7) = "*FADALM" Then MatchFound = 1
        If VB.Left(Start, 7) = "*FANUCM" Then MatchFound = 1
        If VB.Left(Start, 4) = "*HHM" Then MatchFound = 1
        If VB.Left(Start, 9) = "*SIEMENSM" Then MatchFound = 1
        If VB.Left(Start, 7) = "*FANUCT" Then MatchFound = 1
        If VB.Left(Start, 7) = "*OKUMAL" Then MatchFound = 1
        If VB.Left(Start, 9) = "*SIEMENST" Then MatchFound = 1

        ' An unknown header warns and reopens the dialog instead of leaving.
        If MatchFound = 0 Then ' no match
            MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
            GoTo TryAgain
        End If

        ' For an external template CheckSource is skipped; otherwise BadPath 3 abandons the open,
        ' 2 repeats the file choice, and any other value proceeds.
        If Template = "EXTERNAL_TEMPLATE" Then GoTo SkipOpenSource
        CheckSource()
		If BadPath = 3 Then Exit Sub 
		If BadPath = 2 Then GoTo TryAgain

SkipOpenSource:
        ' Select Case True runs the first Case whose expression is True. The *HHM case needs the
        ' whole line to equal *HHM, so a header that merely starts with *HHM passes the check
        ' above yet lands in Case Else.
        Select Case True

            Case Start = "*HHM"
                Cursor = System.Windows.Forms.Cursors.WaitCursor

                Me.Text = Path
                PathLen = Len(Path)
                OldSource = Path
                PostName = Path
                CalcEnableButtons()
                InsertHeader()
                InsertDrill()
                InsertMill()
                InsertSections()
                CalcInitCodes()
                CalcResetReg()
                CalcGcodeMcode()
                LoadModal()
                LoadNonModal()
                ' For C:\POSTS\MILL.SRC, dropping the last three characters gives C:\POSTS\MILL.
                ' and appending kin gives C:\POSTS\MILL.kin; a three-character extension is
                ' assumed, which the *.SRC filter supplies.
                iPathLen = Len(Path) 'calculate length so can find the .kin file path
                sKinPath = VB.Left(Path, iPathLen - 3) 'rename to .kin file
                sKinPath = sKinPath & "kin"
                ' Dir returns an empty string when no such file exists, so without a .kin file the
                ' kinematic fields keep whatever values they already had.
                sKinFile = Dir(sKinPath) 'check .kin file exists
                If sKinFile <> "" Then
                KinFileLoad:
                    FirstLoad = 1
                    cboMulti.SelectedIndex = 0
                    KinFile = 1
                    ' A .kin file shorter than the layout expects makes LineInput fail;
                    ' ErrorHandler2 shows its message and resumes, skipping that assignment, so
                    ' the field keeps its earlier value.
                    FileOpen(1, sKinPath, OpenMode.Input)
                    ' The first eleven lines are taken whole, in fixed order: axis type,
                    ' coordinate type, then three lines each for spindle, first rotary and second
                    ' rotary direction.
                    AxisType = LineInput(1)
                    CoordType = LineInput(1)
                    SpindleDir(1) = LineInput(1)
                    SpindleDir(2) = LineInput(1)
                    SpindleDir(3) = LineInput(1)
                    FirstRotaryDir(1) = LineInput(1)
                    FirstRotaryDir(2) = LineInput(1)
                    FirstRotaryDir(3) = LineInput(1)
                    SecondRotaryDir(1) = LineInput(1)
                    SecondRotaryDir(2) = LineInput(1)
                    SecondRotaryDir(3) = LineInput(1)
                    ' A file ending after those eleven lines gets an origin base point, rotary
                    ' limits of plus and minus 100000 and the TableTable simulator.
                    If EOF(1) Then
                        BasePointX = "0.000000"
                        BasePointY = "0.000000"
                        BasePointZ = "0.000000"
                        FirstRotaryMin = "-100000.000000"
                        FirstRotaryMax = "100000.000000"
                        SecondRotaryMin = "-100000.000000"
                        SecondRotaryMax = "100000.000000"
                        MachineSimulator = "TableTable"
                    Else
                        Dummy = LineInput(1) 'data is there, see if its a simulation
                        ' Line twelve counts as a simulator line if it ends in Name or Simulation;
                        ' otherwise it is read as base point X.
                        If VB.Right(Dummy, 4) = "Name" Or VB.Right(Dummy, 10) = "Simulation" Then
                            ' The value is the text before the first space or asterisk, so
                            ' "12.500000 *X" gives "12.500000"; if neither character occurs the
                            ' loop assigns nothing and the variable keeps its earlier value.
                            k = Len(Dummy)
                            For i = 1 To k
                                If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                    MachineSimulator = VB.Left(Dummy, i - 1)
                                    Exit For
                                End If
                            Next i 'run through machine simulator find end
                            ' With a simulator line and nothing after it, base point and limits
                            ' take defaults; if more lines follow they are left unread and those
                            ' fields keep their earlier values.
                            If EOF(1) Then
                                BasePointX = "0.000000"
                                BasePointY = "0.000000"
                                BasePointZ = "0.000000"
                                FirstRotaryMin = "-100000.000000"
                                FirstRotaryMax = "100000.000000"
                                SecondRotaryMin = "-100000.000000"
                                SecondRotaryMax = "100000.000000"
                            End If
                        Else 'no simulation line there
                            k = Len(Dummy)
                            For i = 1 To k
                                If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                    BasePointX = VB.Left(Dummy, i - 1)
                                    Exit For
                                End If
                            Next i 'run through BasePointX find end
                            'read base y
                            Dummy = LineInput(1)
                            k = Len(Dummy)
                            For i = 1 To k
                                If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                    BasePointY = VB.Left(Dummy, i - 1)
                                    Exit For
                                End If
                            Next i 'run through BasePointY find end
                            'read base z 
                            Dummy = LineInput(1)
                            k = Len(Dummy)
                            For i = 1 To k
                                If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                    BasePointZ = VB.Left(Dummy, i - 1)
                                    Exit For
                                End If
                            Next i 'run through BasePointZ find end
                            ' After base X, Y and Z, the next line is tested for a simulator name;
                            ' when it is one, the rotary limits take defaults.
                            Dummy = LineInput(1) 'data is there see if its a simulation
                            k = Len(Dummy)
                            If VB.Right(Dummy, 4) = "Name" Or VB.Right(Dummy, 10) = "Simulation" Then
                                k = Len(Dummy)
                                For i = 1 To k
                                    If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                        MachineSimulator = VB.Left(Dummy, i - 1)
                                        Exit For
                                    End If
                                Next i 'run through machine simulator find end
                                FirstRotaryMin = "-100000.000000"
                                FirstRotaryMax = "100000.000000"
                                SecondRotaryMin = "-100000.000000"
                                SecondRotaryMax = "100000.000000"
                            Else
                                'no simulation exists go to first rotary min
                                Dummy = LineInput(1)
                                ' When that line is not a simulator line it is not used: the first
                                ' rotary minimum comes from the line after it, followed by the
                                ' first maximum, the second limits and finally the simulator name.
                                k = Len(Dummy)
                                For i = 1 To k
                                    If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                        FirstRotaryMin = VB.Left(Dummy, i - 1)
                                        Exit For
                                    End If
                                Next i 'run through FirstRotaryMin find end
                                'read FirstRotaryMax 
                                Dummy = LineInput(1)
                                k = Len(Dummy)
                                For i = 1 To k
                                    If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                        FirstRotaryMax = VB.Left(Dummy, i - 1)
                                        Exit For
                                    End If
                                Next i 'run through FirstRotaryMax find end
                                'read SecondRotaryMin 
                                Dummy = LineInput(1)
                                k = Len(Dummy)
                                For i = 1 To k
                                    If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                        SecondRotaryMin = VB.Left(Dummy, i - 1)
                                        Exit For
                                    End If
                                Next i 'run through SecondRotaryMin find end
                                'read SecondRotaryMax 
                                Dummy = LineInput(1)
                                k = Len(Dummy)
                                For i = 1 To k
                                    If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                        SecondRotaryMax = VB.Left(Dummy, i - 1)
                                        Exit For
                                    End If
                                Next i 'run through SecondRotaryMax find end
                                'read machine simulator 
                                Dummy = LineInput(1)
                                k = Len(Dummy)
                                For i = 1 To k
                                    If Mid(Dummy, i, 1) = " " Or Mid(Dummy, i, 1) = "*" Then
                                        MachineSimulator = VB.Left(Dummy, i - 1)
                                        Exit For
                                    End If
                                Next i 'run through machine simulator find end
                            End If 'data is there see if its a simulation
                        End If 'no sim line there
                    End If 'data is there
                    FileClose(1) 'close the kin file
                End If 'file is there

                Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub

            Case Else  'check to see if a MillArray post program exists

                ' The header is compared with * plus each MillArray entry from 1 to 31; the first
                ' match hands off and ends the program, and no match just leaves the method.
                For i = 1 To 31
                    If Start = "*" & MillArray(i) Then
                        ' For C:\POSTS\MILL.SRC this is C:, the drive part.
                        FileLocation = VB.Left(Path, 2)
                        On Error GoTo ErrorHandler2

                        ' postinfo in the application folder is overwritten with three lines,
                        ' NO_TEMPLATE, the full source path and the drive, before the executable
                        ' starts.
                        FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                        PrintLine(1, "NO_TEMPLATE")
                        PrintLine(1, Path)
                        PrintLine(1, FileLocation)
                        FileClose(1)

                        Dim FileName As String
                        FileName = My.Application.Info.DirectoryPath & "\" & MillArray(i) & ".exe"

                        txtMachCode.Text = FileName
                        ' Shell starts the executable with focus and does not wait for it, and End
                        ' then terminates this program at once.
                        k = Shell(System.IO.Path.GetFullPath(FileName), AppWinStyle.NormalFocus, False, -1)
                        End

                    End If


                Next i

                Exit Sub

        End Select

' Reached only through an error before the source is opened; the method leaves quietly.
ErrHandler: 'Error Trap
		Exit Sub
' Shows Msg1 and resumes at the statement after the failing one, so loading carries on with
' partial data instead of stopping.
ErrorHandler2: 'Error Trap
        MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
        Resume Next
	End Sub

End Class 
