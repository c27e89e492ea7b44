Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	Private Sub tbrToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tbrToolBar.ItemClicked
        ' This Short shadows the class-level String n, so MsgBox results go here and not into the
        ' field.
        Dim n As Short
        Dim PID As Integer

            ' Dispatch is on the clicked button's caption text. Renaming a ToolStripButton's Text
            ' stops its case from matching, and an unmatched caption falls through with no action.
            Select Case e.ClickedItem.Text
                'which button did the user click?
                Case "Close"

                        ' The MsgBoxResult is narrowed to Short implicitly under Option Strict Off
                        ' and compared with vbYes, vbNo and vbCancel. Cancel has no case here, so
                        ' it neither saves nor launches post.exe. With Msg34 "Save changes?" and
                        ' Text "Post Config", the prompt reads "Save changes? ( Post Config )".
                        n = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "")
                    Select Case n
                        Case vbYes
                            ' SaveFile completes before Shell is called. The No branch runs the
                            ' same launch without saving.
                            SaveFile()
                            'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                            If TestDirectory = "" Then
                                Direct = My.Application.Info.DirectoryPath
                            Else
                                'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                                Direct = TestDirectory
                            End If
                            ' Only the first two characters are kept, which for a local path is
                            ' the drive part: "C:\Program Files\Post" becomes "C:". A UNC path
                            ' such as "\\host\share" gives "\\".
                            Direct = VB.Left(Direct, 2)
                            'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                            If TestDirectory = "" Then
                                ' The path is wrapped in double quotes so a folder containing
                                ' spaces is passed as one path. Shell returns the process ID
                                ' without waiting, so this handler finishes while post.exe is
                                ' still running. With TestDirectory "D:\Post Tools" this runs
                                ' "D:\Post Tools\post.exe".
                                PID = Shell("""" & System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe") & """", AppWinStyle.NormalFocus)
                            Else
                                'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                                PID = Shell("""" & System.IO.Path.GetFullPath(TestDirectory & "\post.exe") & """", AppWinStyle.NormalFocus)
                            End If
                        ' No launches post.exe exactly as Yes does, but skips SaveFile.
                        Case vbNo
                            'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                            If TestDirectory = "" Then
                                Direct = My.Application.Info.DirectoryPath
                            Else
                                'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                                Direct = TestDirectory
                            End If
                            Direct = VB.Left(Direct, 2)
                            'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                            If TestDirectory = "" Then
                                PID = Shell("""" & System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe") & """", AppWinStyle.NormalFocus)
                            Else
                                'UPGRADE_WARNING: Couldn't resolve default property of object TestDirectory. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                                PID = Shell("""" & System.IO.Path.GetFullPath(TestDirectory & "\post.exe") & """", AppWinStyle.NormalFocus)
                            End If
                    End Select
                    If n = vbYes Or n = vbNo Then End

                Case "Open Source"

                    ' Cancel keeps the current source. Yes saves it before OpenFile runs, and No
                    ' opens without saving.
                    n = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "")
                    Select Case n
                        Case vbCancel ' user press Cancel button

                        Case vbNo ' User press No button
                            OpenFile()
                        Case vbYes ' User press Yes button
                            SaveFile()
                            OpenFile()
                    End Select

                Case "Save Source"

                    'UPGRADE_WARNING: Couldn't resolve default property of object Template. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
                    If Template = "EXTERNAL_TEMPLATE" Then
                        SaveFileAs()
                    Else
                        SaveFile()
                    End If

                Case "Delete Source"

                    ' Yes and No both show frmDelete, Yes after saving; Cancel shows nothing. Show
                    ' is modeless, so this handler returns while frmDelete stays open.
                    n = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "")
                    Select Case n
                        Case vbNo ' User press No button
                            frmDelete.Show()
                        Case vbYes ' User press Yes button
                            SaveFile()
                            frmDelete.Show()
                        Case vbCancel   ' user press Cancel button

                    End Select

                Case "Print"

                    'user selects print (report)

                Case "Cut"

                    CutFile()

                    'user selects copy
                Case "Copy"
                    If c.SelectedText = "" Then Exit Sub
                    My.Computer.Clipboard.Clear()
                    My.Computer.Clipboard.SetText(c.SelectedText)

                Case "Paste"

                    PasteFile()

                Case "Undo"
                    Dim i As Integer
                    For i = 0 To 20
                        ' Returning when slot 0 is empty means the first slot tested below is at
                        ' least 1, so i - 1 never falls below zero.
                        If Undolist(0) = "" Then Exit Sub
                        ' The first empty slot marks the top of the undo list, and the entry just
                        ' before it is restored into c and cleared. With slots "A", "B", "" this
                        ' puts "B" into c and clears slot 1; the next Undo restores "A".
                        If Undolist(i) = "" Then
                            c.Text = Undolist((i - 1))
                            Undolist((i - 1)) = ""
                            ' Exit Sub leaves the whole toolbar handler, so any code added after
                            ' End Select would be skipped on this path.
                            Exit Sub
                        End If
                    Next i

                Case "Item Help"

                    ' Enters What's This help mode for this form.
                    Microsoft.VisualBasic.Compatibility.VB6.Support.WhatsThisMode(Me)

            End Select


End Sub

    'UPGRADE_WARNING: Event fraProfile.MouseDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub fraProfile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fraProfile.Click
        txtTurningCode.Text = ""
        ' build turning code
        ' profiling
        txtTurningCode.Text = txtAttachCode.Text & "*----------------------------------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_PROFILING" & vbCrLf

        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(1).Checked Then
            ' OPERLIST values are written verbatim, so editing a string's spelling changes the
            ' generated output.
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(2).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(3).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(4).Checked Then
            'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(5).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(6).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(7).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(8).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle code" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(9).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(10).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(11).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(12).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(13).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(14).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(15).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z gauge length" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkProfile().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkProfile(16).Checked Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x gauge length" & vbCrLf
        End If

        ' Every block closes with :OPEREND even when no box is ticked. Profiling with only boxes 4
        ' and 6 ticked gives the separator, :OPERID=LATHE_PROFILING, :OPERLIST=coolant,
        ' :OPERLIST=direct rpm and :OPEREND, each on its own CRLF-terminated line.
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
    Private Sub fraProfile_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraProfile.MouseClick
        ' This handler starts from the separator alone and does not prepend txtAttachCode. It
        ' assigns rather than appends, so any earlier block in txtTurningCode is replaced.
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_PROFILING" & vbCrLf
        ' Under Option Strict Off, CheckState converts to Boolean. Unchecked (0) is False, while
        ' Checked and Indeterminate are both True, so an indeterminate box counts as ticked.
        If chkProfile(1).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        If chkProfile(2).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
        End If
        If chkProfile(3).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkProfile(4).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkProfile(5).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        If chkProfile(6).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        If chkProfile(7).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        If chkProfile(8).CheckState Then
            ' Index 8 writes different text here than in fraProfile_Click, so which of the two
            ' handlers runs decides this line.
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        If chkProfile(9).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        If chkProfile(10).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        If chkProfile(11).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        If chkProfile(12).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        If chkProfile(13).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        If chkProfile(14).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkProfile(15).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        If chkProfile(16).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If

        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
    'UPGRADE_WARNING: Event fraRough.MouseDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub fraRough_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraRough.MouseClick
        ' Roughing, profiling and miscellaneous all write into txtTurningCode, so building one
        ' replaces the block written by the others.
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_ROUGHING" & vbCrLf
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(1).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(2).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine compensation" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(3).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=machine path type" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(4).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(5).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(6).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(7).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(8).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(9).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(10).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(11).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(12).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(13).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(14).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(15).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(16).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkRough().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkRough(17).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If

        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
    'UPGRADE_WARNING: Event fraTurnMisc.MouseDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub fraTurnMisc_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraTurnMisc.MouseClick
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_MISC" & vbCrLf
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(1).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(2).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(3).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(4).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(5).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(6).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(7).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(8).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(9).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(10).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(11).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(12).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(13).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(14).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkMisc().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkMisc(15).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If

        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
    'UPGRADE_WARNING: Event fraDrill.MouseDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub fraDrill_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraDrill.MouseClick
        ' Drilling, threading and grooving share txtSpecialCode, so each click replaces the block
        ' any of the three wrote before.
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_DRILLING" & vbCrLf
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(1).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(2).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(3).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(4).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(5).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(6).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(7).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(8).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(9).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tapping cycle" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(10).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(11).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(12).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(13).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(14).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(15).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkDrill().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkDrill(16).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If

        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub
    'UPGRADE_WARNING: Event fraThread.MouseDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub fraThread_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraThread.MouseClick
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_THREADING" & vbCrLf
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(1).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(2).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(3).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(4).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(5).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(6).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(7).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(8).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(9).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(10).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(11).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(12).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(13).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(14).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkThread().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkThread(15).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If

        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub
    'UPGRADE_WARNING: Event fraGroove.MouseDown may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
    Private Sub fraGroove_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraGroove.MouseClick
        txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
        txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_GROOVING" & vbCrLf
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(1).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(2).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(3).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(4).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(5).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(6).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(7).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(8).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(9).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(10).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(11).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(12).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(13).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(14).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        'UPGRADE_WARNING: Couldn't resolve default property of object chkGroove().Value. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
        If chkGroove(15).CheckState Then
            txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If

        txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
    End Sub
End Class
