' Records the machine type the user picks, fills the controller list to match, and translates the
' form's captions, menus, dialog titles and messages from a language file. Each machine-type
' handler writes a header line of the form ":SYSTEM=..." plus a newline into the shared
' System_Renamed and mirrors it in txtMachType. The lathe handler does all of its work only while
' LatheFlag is 1, the mill handlers reload the controller list only then, and mill-turn always
' reloads it. Load_Language picks a file from Preferences, puts a month and year in the window
' title, then reads keyed blocks of lines by fixed position.
Option Strict Off
Option Explicit On
Partial Friend Class frmMachineType
	Inherits System.Windows.Forms.Form
    Private Sub optTypeLaser_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' CheckedChanged fires for the option being cleared as well as the one being set, so this
        ' guard lets only the newly checked option write System_Renamed.
        If eventSender.Checked Then
            System_Renamed = ":SYSTEM=LASER" & vbNewLine
            txtMachType.Text = System_Renamed
        End If
    End Sub
	
	Private Sub optTypeLathe_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTypeLathe.CheckedChanged
		If eventSender.Checked Then
                ' The whole lathe branch, header included, runs only when LatheFlag is 1; with any
                ' other value, checking lathe leaves System_Renamed, txtMachType and both lists as
                ' they were.
                If LatheFlag = 1 Then
			System_Renamed = ":SYSTEM=LATHE" & vbNewLine
			txtMachType.Text = System_Renamed
			' lstController is emptied along with the type list so nothing picked under the
			' previous machine type remains, then five lathe controller types are listed in the
			' order shown to the user.
			lstController.Items.Clear()
			lstControllerType.Items.Clear()
			lstControllerType.Items.Add("Zenronex with 1 Line Canned Cycles")
			lstControllerType.Items.Add("Zenronex with 2 Line Canned Cycles")
			lstControllerType.Items.Add("Lorvelio")
			lstControllerType.Items.Add("Siemens")
                    lstControllerType.Items.Add("Zenronex Legacy")
		End If
        End If
	End Sub
    Private Sub optTypeLPunch_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If eventSender.Checked Then
            System_Renamed = ":SYSTEM=LASER/PUNCH" & vbNewLine
            txtMachType.Text = System_Renamed
        End If
    End Sub
	Private Sub optTypeMill_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTypeMill.CheckedChanged
		If eventSender.Checked Then
			System_Renamed = ":SYSTEM=MILL" & vbNewLine
			txtMachType.Text = System_Renamed
            ' Unlike lathe, the mill header above is written whatever LatheFlag holds; only this
            ' list reload depends on the flag.
            If LatheFlag = 1 Then
                lstController.Items.Clear()
                lstControllerType.Items.Clear()
                lstControllerType.Items.Add("Veltabex")
                lstControllerType.Items.Add("Zenronex")
                lstControllerType.Items.Add("Velvitra")
                lstControllerType.Items.Add("Dalnenor")
                lstControllerType.Items.Add("Siemens")
                lstControllerType.Items.Add("Zenronex Legacy")
                lstControllerType.Items.Add("Dalnenor Legacy")
            End If
        End If
	End Sub
	
	Private Sub optTypeMill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTypeMill.Enter
		' Runs when focus enters the mill option, whether or not its checked state changes, and
		' repeats the CheckedChanged work so the mill header and its seven controller types are in
		' place even if mill was already checked.
		System_Renamed = ":SYSTEM=MILL" & vbNewLine
		txtMachType.Text = System_Renamed
        If LatheFlag = 1 Then
                lstController.Items.Clear()
                lstControllerType.Items.Clear()
                lstControllerType.Items.Add("Veltabex")
                lstControllerType.Items.Add("Zenronex")
                lstControllerType.Items.Add("Velvitra")
                lstControllerType.Items.Add("Dalnenor")
                lstControllerType.Items.Add("Siemens")
                lstControllerType.Items.Add("Zenronex Legacy")
                lstControllerType.Items.Add("Dalnenor Legacy")
            End If
    End Sub
	
	''' <summary>
	''' Mill-turn sets its header and its single Zenronex entry regardless of LatheFlag.
	''' </summary>
	Private Sub optTypeMillTurn_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTypeMillTurn.CheckedChanged
        If eventSender.Checked Then
			System_Renamed = ":SYSTEM=LATHE/MILL" & vbNewLine
			txtMachType.Text = System_Renamed
			' After both lists are cleared, a single controller type is offered for this header.
			lstController.Items.Clear()
			lstControllerType.Items.Clear()
			lstControllerType.Items.Add("Zenronex")
		End If
	End Sub
	Private Sub optTypePlasma_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If eventSender.Checked Then
            System_Renamed = ":SYSTEM=PLASMA" & vbNewLine
            txtMachType.Text = System_Renamed
        End If
    End Sub
	Private Sub optTypePlPunch_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If eventSender.Checked Then
            System_Renamed = ":SYSTEM=PLASMA/PUNCH" & vbNewLine
            txtMachType.Text = System_Renamed
        End If
    End Sub
	Private Sub optTypePunch_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        If eventSender.Checked Then
            System_Renamed = ":SYSTEM=PUNCH" & vbNewLine
            txtMachType.Text = System_Renamed
        End If
    End Sub
	Private Sub tmrCheckKey_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrCheckKey.Tick
		
	End Sub
	
	Private Sub tmrTest_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrTest.Tick
		' TimingCount grows by one per tick; starting from 0, the third tick is the first to pass
		' 2 and close frmLogo, and every later tick calls Close again.
		TimingCount += 1
		If TimingCount > 2 Then frmLogo.Close()
	End Sub
    Sub TypeArray()
        ' Fills PostArray slots 1 through 33 with fixed codes, one per slot; slot 0 is not
        ' touched, and a slot's number is the only link to its code.
        PostArray(1) = "ABM"
        PostArray(2) = "ANILAMM"
        PostArray(3) = "BANDITM"
        PostArray(4) = "BPM"
        PostArray(5) = "DELTAM"
        PostArray(6) = "CENTURM"
        PostArray(7) = "CINM"
        PostArray(8) = "DIALOGM"
        PostArray(9) = "DENFORM"
        PostArray(10) = "DYNAM"
        PostArray(11) = "EMCOM"
        PostArray(12) = "FANUCM"
        PostArray(13) = "GEM"
        PostArray(14) = "GLM"
        PostArray(15) = "HHM"
        PostArray(16) = "HAASM"
        PostArray(17) = "HURCOM"
        PostArray(18) = "MAZAKM"
        PostArray(19) = "MELDASM"
        PostArray(20) = "MOOGM"
        PostArray(21) = "OKUMAM"
        PostArray(22) = "SIEMENSM"
        PostArray(23) = "SERVOM"
        PostArray(24) = "LIGHTM"
        PostArray(25) = "TIGERM"
        PostArray(26) = "TOSNUCM"
        PostArray(27) = "TRAKM"
        PostArray(28) = "YASNACM"
        PostArray(29) = "FADALM"
        PostArray(30) = "FANUCT"
        PostArray(31) = "OKUMAL"
        PostArray(32) = "SIEMENST"
        PostArray(33) = "BELSATRO"

    End Sub
    '''10/05/05 CYDAREL User Interface Language Conversion Load_Language Function
	'''Added variable F to store string value for 4-digit CYDAREL Key
    ''' 04/08/07 Added Turkish language character definitions
    Sub Load_Language()
        Dim MyFileName As String
        Dim Mystring As String = ""
        Dim MyInt As Short
        ' Six-character key that opens the main caption block; each file line's first six
        ' characters are compared with it.
        Dim F As String = ":0400:"
        Dim TheText As String
        ' Preferences picks one of twelve files in the application folder; a value matching no
        ' case leaves the path empty, the open below fails and the error handler exits.
        Select Case Preferences
            Case "English"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
            Case "German"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
            Case "French"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
            Case "Italian"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
            Case "Spanish"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
            Case "Finnish"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
            Case "Swedish"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
            Case "Norwegian"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
            Case "Chinese"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
            Case "Japanese"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
            Case "Korean"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
            Case "Turkish"
                Mystring = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
        End Select
        ' The handler stays active for the rest of the sub, so a failure in any later read or
        ' file-time call also lands here.
        On Error GoTo ErrorHandler
        MyFileName = Mystring
        FileOpen(1, MyFileName, OpenMode.Input)
        GoTo DoSomeStuff
ErrorHandler:
        ' Only error number 424 is cleared and loading carries on at DoSomeStuff; any other error
        ' closes channel 1 and leaves the sub, so the form keeps whatever text it had.
        If Err.Number = 424 Then
            Err.Clear()
        Else
            FileClose(1)
            Exit Sub
        End If
DoSomeStuff:
        Dim RotLW As String = My.Application.Info.DirectoryPath
        ' Year and month come from the last-write time of an executable in the application folder;
        ' each month comparison below reads that time again.
        Dim Myyear As Integer = FileDateTime(RotLW & "\post.exe").Year ' "YYYY"
        Dim Mymonth As Integer = FileDateTime(RotLW & "\post.exe").Month ' "MM"
        Dim MyMonthString As String = ""
        ' Twelve separate comparisons cover months 1 to 12, so exactly one matches and
        ' MyMonthString is always set.
        If FileDateTime(RotLW & "\post.exe").Month = 1 Then MyMonthString = "January"
        If FileDateTime(RotLW & "\post.exe").Month = 2 Then MyMonthString = "February"
        If FileDateTime(RotLW & "\post.exe").Month = 3 Then MyMonthString = "March"
        If FileDateTime(RotLW & "\post.exe").Month = 4 Then MyMonthString = "April"
        If FileDateTime(RotLW & "\post.exe").Month = 5 Then MyMonthString = "May"
        If FileDateTime(RotLW & "\post.exe").Month = 6 Then MyMonthString = "June"
        If FileDateTime(RotLW & "\post.exe").Month = 7 Then MyMonthString = "July"
        If FileDateTime(RotLW & "\post.exe").Month = 8 Then MyMonthString = "August"
        If FileDateTime(RotLW & "\post.exe").Month = 9 Then MyMonthString = "September"
        If FileDateTime(RotLW & "\post.exe").Month = 10 Then MyMonthString = "October"
        If FileDateTime(RotLW & "\post.exe").Month = 11 Then MyMonthString = "November"
        If FileDateTime(RotLW & "\post.exe").Month = 12 Then MyMonthString = "December"
        ' A file time in March gives a title of 'March ' followed by the four-digit year, with one
        ' apostrophe before the month and one before the year.
        Me.Text = "'" & MyMonthString & " " & "'" & Myyear
        Dim s As Short

        ' Scans the whole file for the :0400: key; lines before it are read and ignored.
        Do While Not EOF(1)
            TheText = LineInput(1)
            ' Once the key line is found, the lines after it are read strictly by position, so
            ' inserting or removing a line in the file shifts every caption that follows.
            If Strings.Left(TheText, 6) = F Then
                TheText = LineInput(1)
                s = Len(TheText)
                ' Strings.Right with length s - 14 keeps all but the first 14 characters; a
                ' 20-character line yields its last 6. A line shorter than 14 characters gives a
                ' negative length, which Strings.Right rejects with an exception, sending control
                ' to the error handler.
                Me.fraControllerType.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                ' One file entry supplies both the frame caption and the label text.
                Me.fraMachine.Text = Strings.Right(TheText, s - 14)
                Me.lblMachineType.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.optTypeMill.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.optTypeLathe.Text = Strings.Right(TheText, s - 14)
                ' This entry is read only to keep position in the block; its text is not used.
                TheText = LineInput(1)
                s = Len(TheText)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.optTypeMillTurn.Text = Strings.Right(TheText, s - 14)
				' Six entries are read and discarded here, so cmdOK takes the seventh line after
				' the mill-turn caption.
				TheText = LineInput(1)
				s = Len(TheText)
				TheText = LineInput(1)
				s = Len(TheText)
				TheText = LineInput(1)
				s = Len(TheText)
				TheText = LineInput(1)
				s = Len(TheText)
				TheText = LineInput(1)
				s = Len(TheText)
				TheText = LineInput(1)
				s = Len(TheText)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.cmdOK.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                ' Five entries in a row set the titles of the help, compile, delete, save and open
                ' dialogs, in that order.
                Me.cdlHelpOpen.Title = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.dlgCompileOpen.Title = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.dlgDeleteOpen.Title = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.dlgSaveOpen.Title = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.dlgOpenOpen.Title = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuFile.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuNew.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuOpen.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuSave.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuSaveAs.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuDelete.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuCompile.Text = Strings.Right(TheText, s - 14)
                ' Two entries are skipped without use before the preferences caption.
                TheText = LineInput(1)
                TheText = LineInput(1)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuPreferences.Text = Strings.Right(TheText, s - 14)
                ' One more entry is skipped before the exit caption.
                TheText = LineInput(1)
                s = Len(TheText)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuExit.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuEdit.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuUndo.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuCut.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuCopy.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuPaste.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuHelp.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuContents.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuTurnContents.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Me.mnuAboutPost.Text = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                ' The last six entries of the block go into the Msg fields instead of controls,
                ' for use as message text.
                Msg1 = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Msg2 = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Msg3 = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Msg11 = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Msg12 = Strings.Right(TheText, s - 14)
                TheText = LineInput(1)
                s = Len(TheText)
                Msg13 = Strings.Right(TheText, s - 14)
            End If
        Loop
        ' Sequential input cannot rewind, so the file is closed and reopened to search again from
        ' the first line.
        FileClose(1)
        FileOpen(1, MyFileName, OpenMode.Input)
        Do While Not EOF(1)
            TheText = LineInput(1)
            If Strings.Left(TheText, 6) = ":0526:" Then
                ' Mid from position 15 also drops the first 14 characters, but a shorter line
                ' yields an empty string rather than an exception.
                Me.cmdView.Text = Mid(TheText, 15)
                TheText = LineInput(1)
                Me.mnuAllCommands.Text = Mid(TheText, 15)
                ' Only the first :0526: block is used; the search stops here.
                Exit Do
            End If
        Loop
        FileClose(1)
        FileOpen(1, MyFileName, OpenMode.Input)
        Do While Not EOF(1)
            TheText = LineInput(1)
            ' Six lines from the :0606: key set the editor, setup and help menu captions, read by
            ' position like the main block.
            If Strings.Left(TheText, 6) = ":0606:" Then
                Me.mnuMPSEditor.Text = Mid(TheText, 15)
                TheText = LineInput(1)
                Me.mnuMPSHelp.Text = Mid(TheText, 15)
                TheText = LineInput(1)
                Me.mnuEDMEditor.Text = Mid(TheText, 15)
                TheText = LineInput(1)
                Me.mnuEDMSetup.Text = Mid(TheText, 15)
                TheText = LineInput(1)
                Me.mnuEDMHelp.Text = Mid(TheText, 15)
                TheText = LineInput(1)
                Me.mnuECEditor.Text = Mid(TheText, 15)
                Exit Do
            End If
        Loop
        ' Channel 1 is released here; each of the three passes opens and closes it once.
        FileClose(1)
    End Sub
End Class
