#Region "Imports Statements"
Imports Microsoft.VisualBasic.Compatibility
#End Region

Partial Friend Class frmPostGenerater
	Inherits Form

	Private Sub frmPostGenerater_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim FileName As String
		TestDirectory = My.Application.Info.DirectoryPath()
		If TestDirectory = "" Then
			FileName = My.Application.Info.DirectoryPath() & "\univ.ini"
		Else
			FileName = TestDirectory & "\univ.ini"
		End If
		Controller = "POST"
		Try
			' Only the first line is used; if it can't be read, the error is shown and neither the
			' language strings nor the other forms are loaded.
			FileOpen(1, FileName, OpenMode.Input)
			Preferences = LineInput(1)
			FileClose(1)
		Catch ex As Exception
			FileClose(1)
			MsgBox(ex.Message, MsgBoxStyle.OkOnly, "frmpostgenerater.vb - Load")
			Exit Sub
		End Try
		Load_Language()
        frmMachineType.Show()
        frmLogo.Show()
    End Sub

	Private Sub tmrTest_Timer()
		' Beeps on each tick only while the counter is below 10, so later ticks are silent.
		TimingCount = TimingCount + 1
		If TimingCount < 10 Then
			Beep()
		End If
	End Sub

	Public Sub Load_Language()
		Dim Message As String
		Dim A As String
		Dim X As Short
		Dim Sourcefile As String

		Message = ":0272:"
		Sourcefile = ""
		' An unlisted language leaves Sourcefile empty, so the open below fails and the handler
		' exits without setting any strings.
		Select Case Preferences
			Case "English"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
			Case "German"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
			Case "French"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
			Case "Italian"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
			Case "Spanish"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
			Case "Finnish"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
			Case "Swedish"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
			Case "Norwegian"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
			Case "Chinese"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
			Case "Japanese"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
			Case "Korean"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
			Case "Turkish"
				Sourcefile = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
		End Select
		On Error GoTo NoPathy
		FileOpen(1, Sourcefile, OpenMode.Input)
		GoTo ReadFile
NoPathy:
		FileClose(1)
		Exit Sub
ReadFile:
		Do While Not EOF(1)
			A = LineInput(1)
			' Each entry carries a 14-character prefix that Right strips, e.g. a 20-character line
			' keeps its last 6; the two lines after the :0272: line become the other two messages.
			If Strings.Left(A, 6) = Message Then
				X = Len(A)
				KeyErrorBox = Strings.Right(A, X - 14) '\ A Bug of Sorts in VB4.20, This will do?
				A = LineInput(1)
				X = Len(A)
				KeyErrorMsg1 = Strings.Right(A, X - 14) '\ A Bug of Sorts in VB4.20, This will do?
				A = LineInput(1)
				X = Len(A)
				KeyErrorMsg2 = Strings.Right(A, X - 14) '\ A Bug of Sorts in VB4.20, This will do?
				Exit Do
			End If
		Loop
		Message = ":0400:"
		' This search resumes where the first stopped, so the :0400: title is found only if it
		' comes after :0272: in the file.
		Do While Not EOF(1)
			A = LineInput(1)
			If Strings.Left(A, 6) = Message Then
				X = Len(A)
				Me.Text = Strings.Right(A, X - 14)
				Exit Do
			End If
		Loop

		FileClose(1)

	End Sub

    Private Sub frmPostGenerater_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmAbout.Close()
        frmBrowse.Close()
        frmCompile.Close()
        frmDelete.Close()
        frmLogo.Close()
        frmPreferences.Close()
        frmSource.Close()
    End Sub
End Class
