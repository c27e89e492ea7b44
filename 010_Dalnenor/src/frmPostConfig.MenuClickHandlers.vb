' Handles the menu commands of the post configuration form: editing the text box, opening and
' saving files, launching external editors and help, and quitting. Cut and paste first store the
' box's current text in the shared Undolist array, then change the selection. New, Open and Exit
' all ask whether to save first through the same Yes/No/Cancel prompt before they act. External
' programs are started with Shell, and launch errors are cleared without any message.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
    Sub mnuCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCut.Click
        ' An empty selection exits before an undo snapshot is taken or the clipboard is touched.
        If txtWindow.SelectedText = "" Then Exit Sub
        Dim UL As Integer
        ' Stores the text in the first empty slot of the 21 slots (0 to 20); if every slot is
        ' filled, no snapshot is kept.
        For UL = 0 To 20
            If Undolist(UL) = "" Then
                Undolist(UL) = txtWindow.Text
                Exit For
            End If
        Next UL
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(txtWindow.SelectedText)
        txtWindow.SelectedText = ""
    End Sub
    Sub mnuDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDelete.Click
        frmDelete.Show()
    End Sub
    Sub mnuECEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuECEditor.Click

        Dim X As Integer
        ' A missing or invalid editor path raises an error in Shell, and the handler clears it so
        ' the menu click has no visible effect.
        On Error GoTo ErrSub
        X = Shell(ECEditorPath, AppWinStyle.NormalFocus)
        Exit Sub

ErrSub:
        Err.Clear()
    End Sub
    Sub mnuEDMEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMEditor.Click
        ' The item's position in the menu control array selects which program runs.
        Dim Index As Short = mnuEDMEditor.GetIndex(eventSender)

        Dim X As Integer
        On Error GoTo ErrSub
        If Index = 1 Then 'Editor
            X = Shell(EDMEditorPath, AppWinStyle.NormalFocus)
        End If
        If Index = 2 Then 'Editor
            X = Shell(EDMEditorSetupPath, AppWinStyle.NormalFocus)
        End If

        If Index = 3 Then 'Template Heeks
        End If
        Exit Sub

ErrSub:
        Err.Clear()
    End Sub
    Sub mnuEDMPostReference_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEDMPostReference.Click
        Dim FHand As Integer
        Dim HelpData As Integer
        Dim Ret As Integer
        Dim Resp As String
        FHand = Me.Handle.ToInt32
        ' The help file is looked up in the directory of the running executable and opened with
        ' this form's window handle as its owner.
        Resp = My.Application.Info.DirectoryPath & "\edmpostref.chm"
        Ret = HtmlHelp(FHand, Resp, HelpData, 0)
    End Sub
    Sub mnuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuExit.Click
        Dim Ans As Short

        ' OkCancel (1) plus AbortRetryIgnore (2) adds up to 3, the same value as YesNoCancel, so
        ' the user sees Yes, No and Cancel buttons.
        Ans = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, "")
        If Ans = MsgBoxResult.Yes Then
            SaveFile()
            End
        End If
        ' Both Yes (after saving) and No end the whole application immediately.
        If Ans = MsgBoxResult.No Then End
        If Ans = MsgBoxResult.Cancel Then Exit Sub
        End
    End Sub
    Sub mnuFileArray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileArray.Click
        Dim Index As Short = mnuFileArray.GetIndex(eventSender)
        ' The menu item's caption is used as the file path, and it is put into the shared Path and
        ' OldSource fields that QuickFileOpen is called after.
        Path = mnuFileArray(Index).Text
        OldSource = mnuFileArray(Index).Text
        QuickFileOpen()
    End Sub
    Sub mnuMPSEditor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMPSEditor.Click
        Dim Index As Short = mnuMPSEditor.GetIndex(eventSender)
        Dim X As Integer

        On Error GoTo ErrSub

        If Index = 1 Then 'Editor
            X = Shell(MPSEditorPath, AppWinStyle.NormalFocus)
        End If
        If Index = 2 Then 'Help
            ' Builds a command line of the reader path followed by the help file.
            Dim HelpCommand As String = AdobePath & " " & MPSHelpPath
            X = Shell(HelpCommand, AppWinStyle.NormalFocus)
        End If
        Exit Sub

ErrSub:
        Err.Clear()
    End Sub
    Sub mnuNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNew.Click
        Dim Ans As Short

        Dim X As Integer

        Ans = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, "")
        If Ans = MsgBoxResult.Yes Then
            SaveFile()
        ElseIf Ans = MsgBoxResult.No Then

        ElseIf Ans = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Direct = My.Application.Info.DirectoryPath
        ' Keeps only the drive part of the path; for example, "C:\Apps" becomes "C:".
        Direct = Strings.Left(Direct, 2)
        ' Starts a new instance of the program from its own directory and then ends this one, so a
        ' "new" document means a fresh process.
        X = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus)
        End
    End Sub
    Sub mnuOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOpen.Click
        ' FirstLoad is reset before the prompt, so it stays 0 even if the user cancels.
        FirstLoad = 0
        Dim Ans As Short

        Ans = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, "")
        If Ans = MsgBoxResult.Yes Then
            SaveFile()
        ElseIf Ans = MsgBoxResult.No Then

        ElseIf Ans = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        ' The current form caption is recorded as OldSource before OpenFile runs.
        OldSource = Text
        OpenFile()
    End Sub
    Sub mnuPaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPaste.Click
        Dim UL As Integer
        For UL = 0 To 20
            If Undolist(UL) = "" Then
                Undolist(UL) = txtWindow.Text
                Exit For
            End If
        Next UL
        ' With no selection, the clipboard text is inserted at the caret.
        txtWindow.SelectedText = My.Computer.Clipboard.GetText
    End Sub
    Sub mnuPreferences_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPreferences.Click
        ' Fonts are reapplied only when the dialog returns Cancel.
        If frmPreferences.ShowDialog = DialogResult.Cancel Then
            ApplyFonts()
        End If
    End Sub
    Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
        ' Documents built from the external template have no file of their own, so they are saved
        ' through Save As.
        If Template = "EXTERNAL_TEMPLATE" Then
            SaveFileAs()
        Else
            SaveFile()
        End If
    End Sub
End Class
