' A file-picker dialog that lets the user browse the drive, folder and file lists and returns the
' chosen full path, lowercased, as the new master path on frmPreferences. On load, activation and
' focus it reads the shared BrowseDir and splits it at its last backslash to preselect the folder,
' file and drive. It then loads its captions from the language file that Preferences selects. OK
' or a double-click stores the path in BrowseDir, copies it into the preferences form's label and
' text box, and hides the dialog; Cancel only hides it.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmSource
	Inherits System.Windows.Forms.Form
	Public Msg36 As String
	Public Msg37 As String
	Public SaveSource As String
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' Only hides the form, leaving BrowseDir and frmPreferences untouched, so the same
        ' instance can be shown again.
        txtFileName.Focus()
		Me.Hide()
	End Sub

	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		
		' An empty name box keeps the previous BrowseDir, but the dialog still hides.
		If txtFileName.Text <> "" Then
		
			' For example, folder C:\Data and name Master.ATR become c:\data\master.atr.
			BrowseDir = LCase(filList.Path & "\" & txtFileName.Text)
			frmPreferences.lblMasterPath.Text = SaveMasterPath & " = " & BrowseDir
			frmPreferences.txtEnterNewMaster.Text = BrowseDir
			frmPreferences.txtEnterNewMaster.Refresh()
			
			frmPreferences.lblMasterPath.Text = "Current Master ATR Path " & SaveMasterPath & " = " & BrowseDir
		End If
        Me.Hide()
    End Sub
	
	Private Sub dirList_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Change
		' Keeps the path label and the file list in step with each folder change.
		lblDir.Text = dirList.Path
		filList.Path = dirList.Path
	End Sub
	

	Private Sub dirList_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dirList.Leave
		lblDir.Text = dirList.Path
	End Sub


	Private Sub drvList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles drvList.SelectedIndexChanged
        ' Moves the folder list to the chosen drive, and the file list follows it.
        dirList.Path = drvList.Drive
        lblDir.Text = dirList.Path
		filList.Path = dirList.Path
	End Sub
	
	
	Private Sub drvList_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles drvList.Leave
		lblDir.Text = dirList.Path
	End Sub


    Private Sub filList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.SelectedIndexChanged
		' Copies the picked name into the text box so that OK uses it.
		lblDir.Text = filList.Path & "\" & filList.FileName
		txtFileName.Text = filList.FileName
	End Sub
	

	Private Sub filList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles filList.DoubleClick
		' Commits at once like OK, but with the highlighted file rather than the typed name.
		BrowseDir = LCase(filList.Path & "\" & filList.FileName)
		If BrowseDir <> "" Then
			frmPreferences.lblMasterPath.Text = "Current Master ATR Path " & SaveMasterPath & " = " & BrowseDir
			frmPreferences.txtEnterNewMaster.Text = BrowseDir
			frmPreferences.txtEnterNewMaster.Refresh()
		End If
        Me.Hide()
    End Sub

    Private Sub frmSource_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        ' Runs on every activation and re-reads BrowseDir, so reopening the dialog reflects the
        ' latest path.
        filList.Visible = True
        dirList.Visible = True
        drvList.Visible = True
        cmdOK.Visible = True
        cmdCancel.Visible = True
        lblFile.Visible = True
        txtFileName.Visible = True
        lblFolder.Visible = True
        lblDir.Visible = True
        lblDrive.Visible = True

        filList.Refresh()
        'Split the path at its last '\' into folder and file name
        Dim F As Integer
        Dim BD As String
        Dim BDLength As Short
        Dim First2 As String
        BD = BrowseDir
        BDLength = VB.Len(BD)
        ' Walks back from the end until the prefix ends in a backslash. For c:\data\a.atr (13
        ' chars), F=5 gives the prefix c:\data\, the name a.atr and the folder c:\data. With no
        ' backslash in the path the lists keep their current folder; with an empty path the loop
        ' never runs.
        For F = 1 To BDLength
            First2 = VB.Left(BD, BDLength - F)
            If VB.Right(First2, 1) = "\" Then
                txtFileName.Text = VB.Right(BD, F)
                BDLength = Len(First2)
                dirList.Path = VB.Left(First2, BDLength - 1)
                filList.Path = dirList.Path
                Exit For
            End If
        Next
        First2 = dirList.Path
        ' The first three characters of the folder, for example c:\, select the drive.
        drvList.Drive = VB.Left(First2, 3)
        dirList.Path = First2
        filList.Path = First2
        ' The label shows the whole stored path, not just the folder.
        lblDir.Text = BD
        Load_Language()
        ' Focusing the box triggers txtFileName_Enter, which selects the whole name.
        txtFileName.Focus()

    End Sub


    Private Sub frmSource_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.GotFocus

        ' Repeats the Activated setup whenever the form itself gains focus.
        filList.Visible = True
        dirList.Visible = True
        drvList.Visible = True
        cmdOK.Visible = True
        cmdCancel.Visible = True
        lblFile.Visible = True
        txtFileName.Visible = True
        lblFolder.Visible = True
        lblDir.Visible = True
        lblDrive.Visible = True

        filList.Refresh()
        'Split the path at its last '\' into folder and file name
        Dim F As Integer
        Dim BD As String
        Dim BDLength As Short
        Dim First2 As String
        BD = BrowseDir
        BDLength = VB.Len(BD)
        For F = 1 To BDLength
            First2 = VB.Left(BD, BDLength - F)
            If VB.Right(First2, 1) = "\" Then
                txtFileName.Text = VB.Right(BD, F)
                BDLength = Len(First2)
                dirList.Path = VB.Left(First2, BDLength - 1)
                filList.Path = dirList.Path
                Exit For
            End If
        Next
        First2 = dirList.Path
        drvList.Drive = VB.Left(First2, 3)
        dirList.Path = First2
        filList.Path = First2
        lblDir.Text = BD
        Load_Language()
        txtFileName.Focus()

    End Sub

    Private Sub frmSource_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Same setup as Activated, without the final focus call.
        HelpButton = False

        filList.Visible = True
        dirList.Visible = True
        drvList.Visible = True
        cmdOK.Visible = True
        cmdCancel.Visible = True
        lblFile.Visible = True
        txtFileName.Visible = True
        lblFolder.Visible = True
        lblDir.Visible = True
        lblDrive.Visible = True

        filList.Refresh()
        'Split the path at its last '\' into folder and file name
        Dim F As Integer
        Dim BD As String
        Dim BDLength As Short
        Dim First2 As String
        BD = BrowseDir
        BDLength = VB.Len(BD)
        For F = 1 To BDLength
            First2 = VB.Left(BD, BDLength - F)
            If VB.Right(First2, 1) = "\" Then
                txtFileName.Text = VB.Right(BD, F)
                BDLength = Len(First2)
                dirList.Path = VB.Left(First2, BDLength - 1)
                filList.Path = dirList.Path
                Exit For
            End If
        Next
        First2 = dirList.Path
        drvList.Drive = VB.Left(First2, 3)
        dirList.Path = First2
        filList.Path = First2
        lblDir.Text = BD
        Load_Language()
    End Sub
	Sub Load_Language()
		' A missing file, or reading past its end, jumps to Errproc, which closes file 1 and
		' reports the problem.
		On Error GoTo Errproc
		
		Dim MyDir As String
		Dim Buff As String
		Dim LNum As Short
		
        MyDir = My.Application.Info.DirectoryPath

		' A Preferences value outside these cases leaves MyDir as the bare application folder, so
		' the open fails into Errproc.
		Select Case Preferences
			Case "English"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
			Case "German"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
			Case "French"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
			Case "Italian"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
			Case "Spanish"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
			Case "Finnish"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
			Case "Swedish"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
			Case "Norwegian"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
			Case "Chinese"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
			Case "Japanese"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
			Case "Korean"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
			Case "Turkish"
                MyDir = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
		End Select
		
		LNum = 0
		
		FileOpen(1, MyDir, OpenMode.Input)
		
		' Skips ahead to the :0231: marker line. The lines after it come in a fixed order: text,
		' pos, folder caption, pos, file caption.
		Do While Not EOF(1)
			Buff = LineInput(1)
			If VB.Left(Buff, 6) = ":0231:" Then
				Exit Do
			End If
		Loop 
		
		Buff = LineInput(1) 'text
		Buff = LineInput(1) 'pos
		Buff = LineInput(1)
		' Each caption starts at character 15; the first 14 characters of the line are skipped.
		lblFolder.Text = Mid(Buff, 15)
		Buff = LineInput(1) 'pos
		Buff = LineInput(1)
		lblFile.Text = Mid(Buff, 15)


		' The second scan looks for :0500:, whose own line carries the window title. If the marker
		' is absent, the loop stops at end of file, the title takes the last line, and the next
		' read fails into Errproc.
		Do While Not EOF(1)
			Buff = LineInput(1)
			If VB.Left(Buff, 6) = ":0500:" Then
				Exit Do
			End If
		Loop 
		Me.Text = Mid(Buff, 15)
		
		' The two lines after the title hold the OK and Cancel captions; a pos line then precedes
		' the drive caption.
		Buff = LineInput(1)
		Me.cmdOK.Text = Mid(Buff, 15)
		Buff = LineInput(1)
		Me.cmdCancel.Text = Mid(Buff, 15)

		Buff = LineInput(1) 'pos
		Buff = LineInput(1)
		lblDrive.Text = Mid(Buff, 15)
		
		FileClose(1)
		
		Exit Sub
		
Errproc: 
		FileClose(1)
		' Shows the last line read, with the language file path as the title.
		MsgBox(Buff, MsgBoxStyle.Information, MyDir)
		
	End Sub


    Private Sub txtFileName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFileName.Enter
        ' Selecting all the text on entry lets typing replace the whole file name.
        txtFileName.SelectionStart = 0
        txtFileName.SelectionLength = VB.Len(txtFileName.Text)

    End Sub
End Class
