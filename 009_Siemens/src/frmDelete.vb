' Lets the user browse drives and folders, starting in the MillSourceTemplates folder beside the
' program, and delete a chosen source file together with its matching .LIB file. The drive, folder
' and file lists are chained: a drive change sets the folder list, a folder change sets the file
' list's path, and a file selection fills the label and text box. The OK button and a double-click
' on a file both build the same pair of paths, ask for confirmation and delete. Captions are
' reread from the language file chosen by Preferences whenever the form loads, activates or gets
' focus.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Friend Class frmDelete
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Hides rather than closes, so the form object and its current folder remain for the next time
	''' it is shown.
	''' </summary>
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		txtFileName.Focus()
		Me.Hide()
	End Sub

	Private Sub cmdNetwork_Click()
	End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Dim FileNm As String
        Dim FnLen As Short
        Dim libFile As String
		
		' Built from dirList.Path, which dirList_Change also copies into filList.Path, so it names
		' the file the list shows.
		FileNm = dirList.Path & "\" & filList.FileName
        FnLen = Len(FileNm)
        ' Drops the last three characters and appends "LIB", as Save names the library, so
        ' "C:\App\MillSourceTemplates\part.src" becomes "C:\App\MillSourceTemplates\part.LIB";
        ' this assumes a three-letter extension, which the *.src pattern gives.
        libFile = VB.Left(FileNm, FnLen - 3)
        libFile = libFile & "LIB"
		
		' An empty FileName leaves FileNm ending in the backslash, so nothing is deleted; unlike
		' the double-click handler, this branch then falls through to the Err2 steps and hides the
		' form.
		If VB.Right(FileNm, 1) <> "\" Then
			' kill the source file if its not a path control entry
			Select Case MsgBox("Delete - " & FileNm & vbCrLf & vbCrLf & "Are You Sure?", vbOKCancel + vbExclamation, "Delete SRC File ")
				' MsgBox returns 1 (OK) only when the user confirms; Cancel or closing the box
				' takes Case Else and leaves the form open.
				Case 1
                    On Error GoTo Err2
					' The source is deleted first, so if it cannot be removed the .LIB file is
					' left in place; if the source goes but the library fails, the source stays
					' deleted.
					Kill(FileNm)
                    ' A failure deleting either file, such as a missing .lib file, jumps to
                    ' Err2.
                    Kill(libFile)
					' make the other things happen to refresh
					filList.Refresh()
					txtFileName.Focus()
					Me.Hide()
					Exit Sub
				Case Else
					txtFileName.Focus()
					Exit Sub
			End Select
		Else 
			txtFileName.Focus()
		End If
		
		'handle err attempts from above
Err2: 
		' make the other things happen to refresh
		filList.Refresh()
		txtFileName.Focus()
		Me.Hide()
	End Sub
	
	Private Sub dirList_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Change
		lblDir.Text = dirList.Path
		filList.Path = dirList.Path
	End Sub
	
	Private Sub dirList_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Leave
		lblDir.Text = dirList.Path
	End Sub
	
	Private Sub drvList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles drvList.SelectedIndexChanged
		' Compares only the first two characters (drive letter and colon), ignoring case, so
		' choosing the drive that already holds the current folder keeps that folder instead of
		' resetting dirList to the drive.
		If UCase(VB.Left(dirList.Path, 2)) <> UCase(VB.Left(drvList.Drive, 2)) Then dirList.Path = drvList.Drive
		lblDir.Text = dirList.Path
		filList.Path = dirList.Path
	End Sub
	
	Private Sub drvList_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles drvList.Leave
		lblDir.Text = dirList.Path
	End Sub
	
	Private Sub filList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.SelectedIndexChanged
		lblDir.Text = filList.Path & "\" & filList.FileName
		txtFileName.Text = filList.FileName
	End Sub
	
	
	''' <summary>
	''' Repeats cmdOK_Click's delete for the double-clicked file, after first showing its name as a
	''' selection would; a change to the naming or deletion steps must be made in both handlers.
	''' </summary>
	Private Sub filList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.DoubleClick
		Dim FileNm As String
        Dim FnLen As Short
        Dim libFile As String
		
		lblDir.Text = filList.Path & "\" & filList.FileName
		txtFileName.Text = filList.FileName
		
		FileNm = dirList.Path & "\" & filList.FileName
        FnLen = Len(FileNm)
        libFile = VB.Left(FileNm, FnLen - 3)
        libFile = libFile & "LIB"
		
		If VB.Right(FileNm, 1) <> "\" Then 
			' kill the source file if its not a path control entry
			Select Case MsgBox("Delete - " & FileNm & vbCrLf & vbCrLf & "Are You Sure?", vbOKCancel + vbExclamation, "Delete SRC File ")
				Case 1
                    On Error GoTo Err2
					Kill(FileNm)
                    Kill(libFile)
					' make the other things happen to refresh
					filList.Refresh()
					txtFileName.Focus()
					Me.Hide()
					Exit Sub
				Case Else
					txtFileName.Focus()
					Exit Sub
			End Select
		Else 
			txtFileName.Focus()
			' With no file selected this handler exits here, so the form stays open.
			Exit Sub
		End If
		
		'handle err attempts from above
Err2: 
		' make the other things happen to refresh
		filList.Refresh()
		txtFileName.Focus()
		Me.Hide()
	End Sub
	
	Private Sub frmDelete_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Activated and GotFocus both reread the language file, so a changed Preferences value
		' shows on the next activation without reloading the form.
		Load_Language()
		txtFileName.Focus()
	End Sub
	
	Private Sub frmDelete_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.GotFocus
		Load_Language()
		txtFileName.Focus()
	End Sub
	
	Private Sub frmDelete_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim AppPath As String
		
		Me.HelpButton = False
		AppPath = My.Application.Info.DirectoryPath
		' dirList is set before drvList so the drive can be taken from its first three characters,
		' e.g. "C:\App\MillSourceTemplates" gives "C:\".
		dirList.Path = AppPath & "\MillSourceTemplates"
		drvList.Drive = VB.Left(dirList.Path, 3)
		lblDir.Text = dirList.Path
		' The text box starts out holding the file list's pattern rather than a file name.
		txtFileName.Text = filList.Pattern
		filList.Path = AppPath & "\MillSourceTemplates"
		Load_Language()
	End Sub
	
	Private Sub txtFileName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFileName.Enter
		' Selecting all text on entry means typing replaces it; Load, Activated and the buttons
		' all move focus here.
		txtFileName.SelectionStart = 0
		txtFileName.SelectionLength = Len(txtFileName.Text)
	End Sub

    Public Sub Load_Language()
        Dim rec As Short
        Dim LngFile As String = ""
        Dim L0231 As String = ":0231:"
        Dim linetemp As String

        Select Case Preferences
            Case "English"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
            Case "German"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
            Case "French"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
            Case "Italian"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
            Case "Spanish"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
            Case "Finnish"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
            Case "Swedish"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
            Case "Norwegian"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
            Case "Chinese"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
            Case "Japanese"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
            Case "Korean"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
            Case "Turkish"
                LngFile = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
        End Select

Start:
        ' Any later error (a missing file, running out of lines inside the block, or a line
        ' shorter than 14 characters making Right's length negative) jumps to LngErr, which closes
        ' file 1 and keeps the captions already set.
        On Error GoTo LngErr
        FileOpen(1, LngFile, OpenMode.Input)
        GoTo LngOpen
LngErr:
        FileClose(1)
        Exit Sub
LngOpen:
        ' If no key line exists, the loop reaches the end of the file and the captions keep their
        ' design-time text.
        Do While Not EOF(1)
            linetemp = LineInput(1)
            If VB.Left(linetemp, 6) = L0231 Then
                rec = Len(linetemp)
                ' For example, a 20-character line gives Right(line, 6), its last six characters.
                cmdCancel.Text = VB.Right(linetemp, rec - 14)
                linetemp = LineInput(1)
                rec = Len(linetemp)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                rec = Len(linetemp)
                lblFolder.Text = VB.Right(linetemp, rec - 14)
                linetemp = LineInput(1)
                rec = Len(linetemp)
                lblDrive.Text = VB.Right(linetemp, rec - 14)
                linetemp = LineInput(1)
                rec = Len(linetemp)
                lblFile.Text = VB.Right(linetemp, rec - 14)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                rec = Len(linetemp)
                Me.Text = VB.Right(linetemp, rec - 14)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                linetemp = LineInput(1)
                rec = Len(linetemp)
                cmdOK.Text = VB.Right(linetemp, rec - 14)

                ' Only the first key block is used; the file is closed and the sub returns without
                ' scanning further.
                FileClose(1)
                Exit Sub
            End If
        Loop
        FileClose(1)
    End Sub
End Class
