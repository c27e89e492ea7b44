' A dialog that lets the user change one line of the file at Path. The line can be edited by hand
' or picked through an open-file browse. Browsing depends on the text box's three-letter extension
' and on the shared values GenName and Controller. OK rewrites Path from the SaveFiles lines,
' putting the text box at line LineCount. Cancel sets BadPath to 2 instead. Captions come from the
' language file chosen by Preferences when the form loads.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmPath
	Inherits System.Windows.Forms.Form


	Private Sub cmdBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse.Click
		Dim strPlaceHolder As String
		Dim Ext As String
		Dim tFile As String
		Dim LenPath As Integer
		Dim Retried As Boolean
		strPlaceHolder = ""
StartBrowse:
		On Error GoTo errhand

		' Ext is the last three characters of the text box, upper-cased, so "...\MILL.lib" gives
		' "LIB". Any other ending leaves the filter empty and DefaultExt at LIB.
		Ext = UCase(VB.Right(txtRename.Text, 3))
		LenPath = Len(Path)
		dlgRenameOpen.Filter = ""
		dlgRenameOpen.InitialDirectory = ""
		dlgRenameOpen.DefaultExt = "LIB"
		If Ext = "LIB" Then
			dlgRenameOpen.Filter = "Library Files (*.LIB)|*.LIB"
			' Path with its last three characters swapped for LIB, so "C:\JOBS\PART.T32" becomes
			' "C:\JOBS\PART.LIB".
			tFile = VB.Left(Path, LenPath - 3)
			tFile = UCase(tFile & "LIB")
			dlgRenameOpen.FileName = tFile
			dlgRenameOpen.InitialDirectory = tFile
			' For the master names MILL.LIB and LATHE.LIB, the suggestion points at the
			' application's MasterLibraryFiles folder instead of beside Path.
			If GenName = "MILL.LIB" Then
				dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
				tFile = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.LIB")
				dlgRenameOpen.FileName = tFile
				'Code assumes LIB Has been verified at this point
			End If
			If GenName = "LATHE.LIB" Then
				dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
				tFile = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.LIB")
				dlgRenameOpen.FileName = tFile
				'Code assumes LIB Has been verified at this point
			End If
		End If
		If Ext = "T32" Then
			' Every controller except FANUCT and OKUMAL gets the MILL master file; those two get
			' LATHE.
			If Controller <> "FANUCT" And Controller <> "OKUMAL" Then
				dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
				tFile = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.T32")
			Else
				dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
				tFile = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.T32")
			End If
			dlgRenameOpen.DefaultExt = "T32"
			dlgRenameOpen.Filter = "Tool Files (*.T32)|*.T32"
			dlgRenameOpen.FileName = tFile
		End If
		If Ext = "T99" Then
			If Controller <> "FANUCT" And Controller <> "OKUMAL" Then
				dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
				tFile = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.T99")
			Else
				dlgRenameOpen.InitialDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
				tFile = UCase(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.T99")
			End If
			dlgRenameOpen.DefaultExt = "T99"
			dlgRenameOpen.Filter = "Tool Files (*.T99)|*.T99"
			dlgRenameOpen.FileName = tFile
		End If
		dlgRenameOpen.FilterIndex = 1
		If dlgRenameOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			strPlaceHolder = dlgRenameOpen.FileName
		End If
		' An empty result means the dialog was not confirmed, and the text box is left as it was.
		If strPlaceHolder <> "" Then
			Dim Temp As String
			' Only the first nine characters of the current text are kept as a prefix, with the
			' chosen path appended. For example, "ABCDEFGHI" plus "C:\X.LIB" gives
			' "ABCDEFGHIC:\X.LIB".
			Temp = VB.Left(txtRename.Text, 9)
			Temp = Temp & strPlaceHolder
			txtRename.Text = UCase(Temp)
			txtRename.Refresh()
		End If
		Exit Sub
errhand: 
		' Error 32755 leaves the browse, and any other error restarts from StartBrowse once.
		If Err.Number = 32755 Then
		ElseIf Not Retried Then
			Retried = True
			On Error GoTo 0
			On Error Resume Next
			Resume StartBrowse
		End If
	End Sub

	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		' OK never touches BadPath, so a value of 2 is what tells the caller the user cancelled.
		BadPath = 2
		Me.Hide()
	End Sub

	Private Sub cmdRenameOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRenameOK.Click
		Dim lineIndex As Integer
		Dim aFlename As String
		aFlename = Path
		' Output mode truncates Path and writes it again from SaveFiles. Writing stops at the
		' first "Done" entry or after 10000 lines. If LineCount falls after "Done", the edit is
		' not written.
		FileOpen(2, aFlename, OpenMode.Output)
		For lineIndex = 1 To 10000
			If SaveFiles(lineIndex) = "Done" Then Exit For
			If lineIndex = LineCount Then
				PrintLine(2, txtRename.Text)
			Else
				PrintLine(2, SaveFiles(lineIndex))
			End If
		Next lineIndex
		FileClose(2)
		Me.Hide()
	End Sub

	Public Sub LoadLanguage()
		On Error GoTo ErrorHandler
		Dim filename As String
		Dim LanguageLine As String
		LanguageLine = ""
		filename = My.Application.Info.DirectoryPath
		' A Preferences value outside this list leaves filename as the bare folder, so FileOpen
		' fails and the handler runs.
		Select Case Preferences
			Case "English"
				filename = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
			Case "German"
				filename = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
			Case "French"
				filename = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
			Case "Italian"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
			Case "Spanish"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
			Case "Finnish"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
			Case "Swedish"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
			Case "Norwegian"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
			Case "Chinese"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
			Case "Japanese"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
			Case "Korean"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
			Case "Turkish"
				filename = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
		End Select
		Dim n As Short
		n = 0
		FileOpen(1, filename, OpenMode.Input)
		' Lines before the one starting ":0521:" are skipped; the four lines after it must follow
		' in this exact order.
		While Not EOF(1)
			LanguageLine = LineInput(1)
			If VB.Left(LanguageLine, 6) = ":0521:" Then
				'Start parsing the file
				Exit While
			End If
		End While
		' Mid from 15 drops the first 14 characters of each line, which hold the line's prefix.
		If VB.Left(LanguageLine, 6) = ":0521:" Then Me.Text = Mid(LanguageLine, 15)
		LanguageLine = LineInput(1)
		cmdRenameOK.Text = Mid(LanguageLine, 15)
		LanguageLine = LineInput(1)
		cmdCancel.Text = Mid(LanguageLine, 15)

		LanguageLine = LineInput(1)
		lblRename2.Text = Mid(LanguageLine, 15)
		LanguageLine = LineInput(1)
		lblRename.Text = Mid(LanguageLine, 15)
		FileClose(1)

		Exit Sub
' A missing file, or a marker with fewer than four lines after it, ends here. The last line read
' is shown with Path as the title.
ErrorHandler:
		FileClose(1)
		MsgBox(LanguageLine, MsgBoxStyle.Information, Path)
	End Sub

	Private Sub frmPath_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The captions are set before the form is first shown.
		Me.HelpButton = False
		LoadLanguage()
	End Sub
End Class
