' Shows an About dialog whose license box carries a notice ending at the current year, whose
' cancel button caption comes from a language file, and whose build label is built from the file
' date of post.exe in the application directory. Load_Language picks a .lng file by the
' Preferences value, finds the first line starting with a fixed marker and uses the tail of that
' line as the caption. The dialog is hidden rather than closed, so each time it regains focus the
' notice and caption are set again.
Option Strict Off
Option Explicit On
Friend Class frmAbout
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click()
		
		Hide()
		
	End Sub
	
	''' <summary>
	''' Hiding keeps this form instance alive, so it can be shown again with its build label intact.
	''' </summary>
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		
		Hide()
		
	End Sub
	
	Private Sub frmAbout_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.GotFocus
		
		Dim Current_Year As Integer
		
		' The year is read again on each focus, so the notice's end year follows the clock even
		' when the hidden form is reused.
		Current_Year = DateTime.Today.Year
		txtLicense.Text = "All rights reserved Copyright (C) 1984," & Current_Year & " Example Software, Inc." & vbCrLf & vbCrLf & "Warning: This computer program is protected by copyright" & vbCrLf & "law and international treaties. Unauthorized reproduction or" & vbCrLf & "distribution of this program, or any portion of it, may result in" & vbCrLf & "severe civil and criminal penalties, and will be prosecuted to" & vbCrLf & "the maximum extent possible under the law."
		Load_Language()
		
	End Sub
	
	Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim Current_Year As Integer
		Dim Current_Day As Integer
		Dim Current_Month As Integer
		Dim Current_MonthStr As String
		Dim Post_Name As String
		Dim Path As String
		
		Current_Year = DateTime.Today.Year
		
		txtLicense.Text = "All rights reserved Copyright (C) 1984," & Current_Year & " Example Software, Inc." & vbCrLf & vbCrLf & "Warning: This computer program is protected by copyright" & vbCrLf & "law and international treaties. Unauthorized reproduction or" & vbCrLf & "distribution of this program, or any portion of it, may result in" & vbCrLf & "severe civil and criminal penalties, and will be prosecuted to" & vbCrLf & "the maximum extent possible under the law."

        Load_Language()
        Post_Name = "\post.exe"
        Path = My.Application.Info.DirectoryPath
        ' All three parts come from the same file stamp of post.exe, which must exist in the
        ' application directory.
        Current_Year = FileSystem.FileDateTime(Path + "\post.exe").Year
        Current_Day = FileSystem.FileDateTime(Path + "\post.exe").Day
        Current_Month = FileSystem.FileDateTime(Path + "\post.exe").Month
        Current_MonthStr = ""

		' Month is always 1 to 12, so exactly one of these twelve tests sets the name.
		If FileDateTime(Path & Post_Name).Month = 1 Then Current_MonthStr = "January"
		If FileDateTime(Path & Post_Name).Month = 2 Then Current_MonthStr = "February"
        If FileDateTime(Path & Post_Name).Month = 3 Then Current_MonthStr = "March"
        If FileDateTime(Path & Post_Name).Month = 4 Then Current_MonthStr = "April"
        If FileDateTime(Path & Post_Name).Month = 5 Then Current_MonthStr = "May"
        If FileDateTime(Path & Post_Name).Month = 6 Then Current_MonthStr = "June"
        If FileDateTime(Path & Post_Name).Month = 7 Then Current_MonthStr = "July"
        If FileDateTime(Path & Post_Name).Month = 8 Then Current_MonthStr = "August"
        If FileDateTime(Path & Post_Name).Month = 9 Then Current_MonthStr = "September"
        If FileDateTime(Path & Post_Name).Month = 10 Then Current_MonthStr = "October"
        If FileDateTime(Path & Post_Name).Month = 11 Then Current_MonthStr = "November"
        If FileDateTime(Path & Post_Name).Month = 12 Then Current_MonthStr = "December"

        ' For a month of 3 and a day of 5, the label reads "Build : " plus the year, then "/0305
        ' (5-March-", the year again and ")"; D2 pads month and day to two digits only in the
        ' first part.
        lblBuild.Text = "Build : "
		lblBuild.Text = lblBuild.Text & Current_Year
		lblBuild.Text = lblBuild.Text & "/"
		lblBuild.Text = lblBuild.Text & Current_Month.ToString("D2")
		lblBuild.Text = lblBuild.Text & Current_Day.ToString("D2")
		lblBuild.Text = lblBuild.Text & " ("
		lblBuild.Text = lblBuild.Text & Current_Day
		lblBuild.Text = lblBuild.Text & "-"
		lblBuild.Text = lblBuild.Text & Current_MonthStr
		lblBuild.Text = lblBuild.Text & "-"
		lblBuild.Text = lblBuild.Text & Current_Year
		lblBuild.Text = lblBuild.Text & ")"
		
	End Sub
	Public Sub Load_Language()
		
		Dim Error_Number As String
		Dim Language_String As String
		Dim Language_Block As String
		Dim LenS, Counter As Short
		Language_String = ""
		
		' Compared against the first six characters of each line read from the language file.
		Language_Block = ":0231:"
		
		' With no Case Else, an unmatched Preferences value leaves the path empty, so FileOpen
		' raises an error, control goes to ReadError and the caption stays as it was.
		Select Case Preferences
			Case "English"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
			Case "German"
				Language_String = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
			Case "French"
				Language_String = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
			Case "Italian"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
			Case "Spanish"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
			Case "Finnish"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
			Case "Swedish"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
			Case "Norwegian"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
			Case "Chinese"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
			Case "Japanese"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
			Case "Korean"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
			Case "Turkish"
                Language_String = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
		End Select
		
		' Any error from opening or reading the file jumps to ReadError, which closes file number
		' 1 and leaves.
		On Error GoTo ReadError
		FileOpen(1, Language_String, OpenMode.Input)
		
		Do Until EOF(1)
			
			Error_Number = LineInput(1)
			If Strings.Left(Error_Number, 6) = Language_Block Then
				LenS = Len(Error_Number)
				' Drops the first 14 characters of the line, the 6-character marker plus 8 more; a
				' 20-character line yields its last 6 characters as the caption.
				cmdCancel.Text = Strings.Right(Error_Number, LenS - 14)
				' The file is closed before the early exit so file number 1 is free for the next
				' call, which comes on every focus.
				FileClose(1)
				Exit Sub
			End If
		Loop 
		
' Reached both on an error and when the end of the file is hit with no marker line, so the file is
' closed on either path.
ReadError: 
		FileClose(1)
		Exit Sub
		
	End Sub
End Class
