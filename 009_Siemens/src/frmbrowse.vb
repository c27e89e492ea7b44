' Lets the user pick a folder from a drive list and a directory list. The choice goes back through
' the shared BrowseDir value and the text fields of frmPreferences. On load, both lists start at
' BrowseDir, and the captions come from a language file chosen by Preferences. Each directory
' change, and OK, stores the lowercased path and, when it is not empty, refreshes the preferences
' path label and entry box.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmBrowse
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Hides without reverting anything: BrowseDir and the preferences fields keep whatever the
	''' directory handlers already wrote while browsing.
	''' </summary>
	Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
		Me.Hide()
	End Sub
	
	Private Sub cmdNetwork_Click()
	End Sub
	
	Private Sub dirList_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Change
        ' Lowercasing keeps the stored path in one case, so "C:\Data" is kept as "c:\data".
        lblDir.Text = VB.LCase(dirList.Path)
        BrowseDir = VB.LCase(dirList.Path)
        If BrowseDir <> "" Then
            frmPreferences.lblCurrentPath.Text = "Current CTL Path" & SavePath & " = " & BrowseDir
            frmPreferences.txtEnterNew.Text = BrowseDir
            frmPreferences.txtEnterNew.Refresh()
        End If
	End Sub
	
	Private Sub dirList_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles dirList.SelectedIndexChanged
		lblDir.Text = VB.LCase(dirList.Path)
        BrowseDir = VB.LCase(dirList.Path)
        If BrowseDir <> "" Then
            frmPreferences.lblCurrentPath.Text = "Current CTL Path" & SavePath & " = " & BrowseDir
            frmPreferences.txtEnterNew.Text = BrowseDir
            frmPreferences.txtEnterNew.Refresh()
        End If
	End Sub
	
	Private Sub dirList_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Leave
		lblDir.Text = VB.LCase(dirList.Path)
	End Sub
	
	Private Sub drvList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles drvList.SelectedIndexChanged
		' Keeps the directory list on the drive just picked.
		dirList.Path = drvList.Drive
	End Sub
	
	Private Sub drvList_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles drvList.Leave
		dirList.Path = drvList.Drive
	End Sub
	
	Private Sub frmBrowse_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.HelpButton = False
		LoadLanguage()
		dirList.Path = BrowseDir
		' The first three characters give the drive root, so "c:\data" selects "c:\".
		drvList.Drive = VB.Left(dirList.Path, 3)
		lblDir.Text = dirList.Path
	End Sub
	
	Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        BrowseDir = VB.LCase(dirList.Path)
        If BrowseDir <> "" Then
            frmPreferences.lblCurrentPath.Text = "Current CTL Path" & SavePath & " = " & BrowseDir
            frmPreferences.txtEnterNew.Text = BrowseDir
            frmPreferences.txtEnterNew.Refresh()
        End If
        Me.Visible = False
	End Sub
	
	Sub LoadLanguage()
		On Error GoTo LoadLanguage_err
		Dim Temp As String = ""
		Dim FileName As String
		FileName = My.Application.Info.DirectoryPath
		
		Dim NewLine As Short
		' An unmatched language leaves FileName as the bare folder, so FileOpen fails and control
		' goes to the error handler.
		Select Case Preferences
			Case "English"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
			Case "German"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
			Case "French"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
			Case "Italian"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
			Case "Spanish"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
			Case "Finnish"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
			Case "Swedish"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
			Case "Norwegian"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
			Case "Chinese"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
			Case "Japanese"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
			Case "Korean"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
			Case "Turkish"
				FileName = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
		End Select
		
		
		NewLine = 0
		FileOpen(1, FileName, OpenMode.Input)
		' If the tag is missing, the loop stops at end of file and the next LineInput raises an
		' error, ending in the handler.
		Do While Not EOF(1) 'look for caption tag :0500:
			Temp = LineInput(1)
			If VB.Left(Temp, 6) = ":0500:" Then
				Exit Do
			End If
		Loop 
		' Lines after the tag are read in a fixed order, and each caption is the text from the
		' 15th character on, so a line of 14 characters or fewer gives an empty caption.
		Me.Text = Mid(Temp, 15)
		Temp = LineInput(1)
		OKButton.Text = Mid(Temp, 15)
		Temp = LineInput(1)
		CancelButton_Renamed.Text = Mid(Temp, 15)
		' This line is read only to skip it.
		Temp = LineInput(1) 'Group box = Dir
		Temp = LineInput(1) 'Drives
		lblDrive.Text = Mid(Temp, 15)
		
		FileClose(1)
		Exit Sub
LoadLanguage_err: 
		' Shows the last line read, titled with the file name, then closes file number 1 so a
		' later call can reuse it.
		MsgBox(Temp, MsgBoxStyle.Information, FileName)
		FileClose(1)
	End Sub
End Class
