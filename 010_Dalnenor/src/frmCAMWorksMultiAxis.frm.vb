Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCAMWorksMultiAxis
	Inherits System.Windows.Forms.Form
	
	
	Sub Load_Language()
		
		Dim ENGFile As String
		Dim Length As Short
		Dim sbuf As String
		
		ENGFile = ""
		Dim Cap As Object
		Cap = ""
		Dim Rap As Object
		Rap = ""
		Dim Crap As Object
		Crap = ""
		
		Dim Tagg As String
		Tagg = ":0528:"
		
		' An unlisted Preferences value leaves ENGFile empty. The open then fails, and every label
		' keeps its designer text.
		Select Case Preferences
			Case "English"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_english.lng"
			Case "German"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_German.lng"
			Case "French"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_French.lng"
			Case "Italian"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Italian.lng"
			Case "Spanish"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Spanish.lng"
			Case "Finnish"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Finnish.lng"
			Case "Swedish"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Swedish.lng"
			Case "Norwegian"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Norwegian.lng"
			Case "Chinese"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Chinese.lng"
			Case "Japanese"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Japanese.lng"
			Case "Korean"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Korean.lng"
			Case "Turkish"
				ENGFile = My.Application.Info.DirectoryPath & "\cydarel_Turkish.lng"
		End Select
		
		' This handler stays active for the rest of the sub, so an error while reading also lands
		' at OpenError. The file is then closed, and labels not yet reached keep their designer
		' text.
		On Error GoTo OpenError
		FileOpen(1, ENGFile, OpenMode.Input)
		GoTo GoodOpen
OpenError: 
		FileClose(1)
		Exit Sub
		
GoodOpen: 
		While Not EOF(1)
			sbuf = LineInput(1)
			' Only the first ":0528:" block is used. Its lines are read in a fixed order, one per
			' control, and the sub exits as soon as that block is done.
			If (VB.Left(sbuf, 6) = Tagg) Then
				Length = Len(sbuf)
				' Each line after the tag keeps only the text after its first 14 characters. A
				' line shorter than 14 characters makes Right fail, and the error jumps to
				' OpenError.
				cmdOK.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				cmdCancel.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				Me.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				frm5AxisType.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				fraCoord.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				Cap.Caption = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				Rap.Caption = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				Crap.Caption = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				optFiveAxisType(1).Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				optFiveAxisType(2).Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				optFiveAxisType(3).Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				optCoord(1).Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				optCoord(2).Text = VB.Right(sbuf, Length - 14)
				' These six lines are read and thrown away, and the seventh is the base point
				' frame caption. The count must match the layout of the language file.
				sbuf = LineInput(1)
				Length = Len(sbuf)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				fraBasePoints.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblBasePointX.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblBasePointY.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblBasePointZ.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblMachSim.Text = VB.Right(sbuf, Length - 14)
				
				sbuf = LineInput(1)
				Length = Len(sbuf)
				fraMachineLimits.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				fraFirstRotaryLimits.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				fraSecondRotaryLimits.Text = VB.Right(sbuf, Length - 14)
				' One language line labels the minimum of both rotary axes, and the next one
				' labels both maximums.
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblFirstMin.Text = VB.Right(sbuf, Length - 14)
				lblSecondMin.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblFirstMax.Text = VB.Right(sbuf, Length - 14)
				lblSecondMax.Text = VB.Right(sbuf, Length - 14)
				FileClose(1)
				Exit Sub
			End If
		End While
		FileClose(1)
		
	End Sub
	
	Private Sub optSpinDir_Click(ByRef Index As Short)
		
	End Sub
	
	Private Sub txtBasePointX_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBasePointX.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps the modifier keys above bit 16, so 1 here means Shift alone.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		'Stops Spaces and other special Char's.
		
		Dim Length As Short
		Dim NumberValue As Short
		Dim CharValue As Short
		
		NumberValue = 0
		CharValue = 0
		
		' KeyUp runs after the character is already in the box. A rejected key therefore clears
		' the whole field rather than just the one character.
		If (KeyCode > 47 And KeyCode < 58) Then
			NumberValue = 1
			' Shift with a top-row digit gives a symbol, so it counts as a rejected character.
			If (Shift = 1) Then
				NumberValue = 0
				CharValue = 1
			End If
		End If
		
		If (KeyCode > 95 And KeyCode < 106) Then
			NumberValue = 1
		End If
		
		If (KeyCode > 64 And KeyCode < 91) Then
			CharValue = 1
		End If
		
		Select Case KeyCode
			Case 106 '*
				CharValue = 1
			Case 107 '+
				CharValue = 1
			' A minus is kept only while the text has at most one character, which allows a
			' leading sign: "-" stays, while "1-" clears the field.
			Case 109 ' - Numeric keypad
				Length = Len(txtBasePointX.Text)
				If (Length > 1) Then
					CharValue = 1
				End If
			Case 111 '/
				CharValue = 1
			Case 186 ';
				CharValue = 1
			Case 187 '=
				CharValue = 1
			Case 188 ',
				CharValue = 1
			Case 189 '-
				Length = Len(txtBasePointX.Text)
				If (Length > 1) Then
					CharValue = 1
				End If
				If (Shift = 1) Then
					CharValue = 1
				End If
			Case 190 '.
				If (Shift = 1) Then
					CharValue = 1
				End If
			Case 191 '/
				CharValue = 1
			Case 192 '~
				CharValue = 1
			Case 219 '[{
				CharValue = 1
			Case 220 '\|
				CharValue = 1
			Case 221 ']}
				CharValue = 1
			Case 222 ''"
				CharValue = 1
			' The keypad separator and decimal keys change neither flag, so they are accepted.
			Case 108
			Case 110
		End Select
		
		If (NumberValue = 0) Then
			If (CharValue = 1) Then
				txtBasePointX.Text = ""
			End If
		End If
	End Sub
	
	Private Sub txtBasePointX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBasePointX.Leave
		
		' An empty box becomes zero so that FormatNumber always gets a number. For example, "2.5"
		' is shown as "2.500000".
		If (txtBasePointX.Text = "") Then
			txtBasePointX.Text = "0.000000"
			txtBasePointX.Refresh()
		End If
		If (txtBasePointX.Text <> "") Then
			txtBasePointX.Text = FormatNumber(txtBasePointX.Text, 6)
		End If
		
	End Sub
End Class
