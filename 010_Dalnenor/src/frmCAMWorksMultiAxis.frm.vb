' Shows and edits multi-axis machine settings: the five-axis type, the coordinate type, the
' spindle and two rotary axis directions, a base point, the rotary limits and a machine simulator
' name. On load it first sets the captions from a language file. It then either puts fixed
' defaults in the controls or copies them from shared values such as AxisType, SpindleDir and
' MachineSimulator, depending on Template and KinFile. The simulator list is read line by line
' from machsim.ini in the program folder. The caption reader and the load code both use file
' number 1, so the caption reader must close it before the list is read.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCAMWorksMultiAxis
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Fills the controls once the captions are set.
	''' </summary>
	Private Sub frmCAMWorksMultiAxis_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim Pos As Integer
		Dim Limit As Short
		
		' Runs first and closes file number 1 on each exit path, so the machsim.ini reads below
		' can reuse that number.
		Call Load_Language()
		
		' A built-in template, and an external or absent template with KinFile = 0, get the same
		' fixed defaults. KinFile = 1 restores the stored values. Any other combination, such as
		' an unknown Template with KinFile = 0, leaves the controls in their designer state.
		If (Template = "TEMPLATE") Then
			optFiveAxisType(1).Checked = True
			' Only the first character of AxisType is read back in the KinFile = 1 branch, so the
			' leading "0" must match optFiveAxisType(1); this form never reads the text after it.
			AxisType = "0 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
			optCoord(1).Checked = True
			CoordType = "0 * XYZ Coordinate Type 0-Part , 1-Machine"
			
			' The defaults are: spindle direction (0,0,1), first rotary (1,0,0), second rotary
			' (0,1,0), base point at the origin and rotary limits of plus or minus 10000. All use
			' the six decimals that the Leave handler produces.
			txtXSpindleDirection.Text = "0.000000"
			txtYSpindleDirection.Text = "0.000000"
			txtZSpindleDirection.Text = "1.000000"
			txtXFirstRotaryDirection.Text = "1.000000"
			txtYFirstRotaryDirection.Text = "0.000000"
			txtZFirstRotaryDirection.Text = "0.000000"
			txtXSecondRotaryDirection.Text = "0.000000"
			txtYSecondRotaryDirection.Text = "1.000000"
			txtZSecondRotaryDirection.Text = "0.000000"
			txtBasePointX.Text = "0.000000"
			txtBasePointY.Text = "0.000000"
			txtBasePointZ.Text = "0.000000"
			txtFirstMin.Text = "-10000.000000"
			txtFirstMax.Text = "10000.000000"
			txtSecondMin.Text = "-10000.000000"
			txtSecondMax.Text = "10000.000000"
			
			cboMachSim.Items.Clear()
			
			' This name is selected only if machsim.ini has an identical line; otherwise nothing
			' is selected.
			MachineSimulator = "TableTable"
			
			Dim MachSimFile As String
			Dim sbuf As String
			
			MachSimFile = My.Application.Info.DirectoryPath & "\machsim.ini"
			
			' Each line of machsim.ini, blank lines included, becomes one list entry.
			FileOpen(1, MachSimFile, OpenMode.Input)
			While Not EOF(1)
				sbuf = LineInput(1)
				cboMachSim.Items.Add((sbuf))
			End While
			FileClose(1)
			
			' For an empty file Limit is -1, so the search loop does not run.
			Limit = cboMachSim.Items.Count - 1
			For Pos = 0 To Limit
				If (VB6.GetItemString(cboMachSim, Pos) = MachineSimulator) Then
					cboMachSim.SelectedIndex = Pos
					Exit For
				End If
			Next 
		ElseIf (Template = "EXTERNAL_TEMPLATE" Or Template = "NO_TEMPLATE") And (KinFile = 0) Then  
			' These are the same defaults as in the built-in template case.
			optFiveAxisType(1).Checked = True
			AxisType = "0 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
			optCoord(1).Checked = True
			CoordType = "0 * XYZ Coordinate Type 0-Part , 1-Machine"
			
			txtXSpindleDirection.Text = "0.000000"
			txtYSpindleDirection.Text = "0.000000"
			txtZSpindleDirection.Text = "1.000000"
			txtXFirstRotaryDirection.Text = "1.000000"
			txtYFirstRotaryDirection.Text = "0.000000"
			txtZFirstRotaryDirection.Text = "0.000000"
			txtXSecondRotaryDirection.Text = "0.000000"
			txtYSecondRotaryDirection.Text = "1.000000"
			txtZSecondRotaryDirection.Text = "0.000000"
			txtBasePointX.Text = "0.000000"
			txtBasePointY.Text = "0.000000"
			txtBasePointZ.Text = "0.000000"
			txtFirstMin.Text = "-10000.000000"
			txtFirstMax.Text = "10000.000000"
			txtSecondMin.Text = "-10000.000000"
			txtSecondMax.Text = "10000.000000"
			
			cboMachSim.Items.Clear()
			
			MachineSimulator = "TableTable"
			
			Dim MachSimFile As String
			Dim sbuf As String
			
			MachSimFile = My.Application.Info.DirectoryPath & "\machsim.ini"
			
			FileOpen(1, MachSimFile, OpenMode.Input)
			While Not EOF(1)
				sbuf = LineInput(1)
				cboMachSim.Items.Add((sbuf))
			End While
			FileClose(1)
			
			Limit = cboMachSim.Items.Count - 1
			For Pos = 0 To Limit
				If (VB6.GetItemString(cboMachSim, Pos) = MachineSimulator) Then
					cboMachSim.SelectedIndex = Pos
					Exit For
				End If
			Next 
		ElseIf (KinFile = 1) Then 
			' Every option is cleared first, so an AxisType or CoordType whose first character is
			' not a known digit leaves none checked.
			optFiveAxisType(1).Checked = False
			optFiveAxisType(2).Checked = False
			optFiveAxisType(3).Checked = False
			optFiveAxisType(4).Checked = False
			optFiveAxisType(5).Checked = False
			optFiveAxisType(6).Checked = False
			optCoord(1).Checked = False
			optCoord(2).Checked = False
			
			' The digits 0 to 5 map to option indexes 1 to 6; for example, AxisType "2 * ..."
			' checks optFiveAxisType(3).
			If (VB.Left(AxisType, 1) = "0") Then optFiveAxisType(1).Checked = True
			If (VB.Left(AxisType, 1) = "1") Then optFiveAxisType(2).Checked = True
			If (VB.Left(AxisType, 1) = "2") Then optFiveAxisType(3).Checked = True
			If (VB.Left(AxisType, 1) = "3") Then optFiveAxisType(4).Checked = True
			If (VB.Left(AxisType, 1) = "4") Then optFiveAxisType(5).Checked = True
			If (VB.Left(AxisType, 1) = "5") Then optFiveAxisType(6).Checked = True
			
			If (VB.Left(CoordType, 1) = "0") Then optCoord(1).Checked = True
			If (VB.Left(CoordType, 1) = "1") Then optCoord(2).Checked = True
			
			' Values are cut to 8 characters, or to 9 when a leading minus takes one place. For
			' example, "-0.70710678" shows as "-0.707106" and "0.70710678" as "0.707106". Only
			' values with one integer digit keep six decimals this way.
			If (VB.Left(SpindleDir(1), 1) = "-") Then
				txtXSpindleDirection.Text = VB.Left(SpindleDir(1), 9)
			Else
				txtXSpindleDirection.Text = VB.Left(SpindleDir(1), 8)
			End If
			If (VB.Left(SpindleDir(2), 1) = "-") Then
				txtYSpindleDirection.Text = VB.Left(SpindleDir(2), 9)
			Else
				txtYSpindleDirection.Text = VB.Left(SpindleDir(2), 8)
			End If
			If (VB.Left(SpindleDir(3), 1) = "-") Then
				txtZSpindleDirection.Text = VB.Left(SpindleDir(3), 9)
			Else
				txtZSpindleDirection.Text = VB.Left(SpindleDir(3), 8)
			End If
			If (VB.Left(FirstRotaryDir(1), 1) = "-") Then
				txtXFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(1), 9)
			Else
				txtXFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(1), 8)
			End If
			
			If (VB.Left(FirstRotaryDir(2), 1) = "-") Then
				txtYFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(2), 9)
			Else
				txtYFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(2), 8)
			End If
			If (VB.Left(FirstRotaryDir(3), 1) = "-") Then
				txtZFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(3), 9)
			Else
				txtZFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(3), 8)
			End If
			
			If (VB.Left(SecondRotaryDir(1), 1) = "-") Then
				txtXSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(1), 9)
			Else
				txtXSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(1), 8)
			End If
			If (VB.Left(SecondRotaryDir(2), 1) = "-") Then
				txtYSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(2), 9)
			Else
				txtYSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(2), 8)
			End If
			If (VB.Left(SecondRotaryDir(3), 1) = "-") Then
				txtZSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(3), 9)
			Else
				txtZSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(3), 8)
			End If
			
			' The base point and the limits are shown as stored, without the trimming applied to
			' the directions.
			txtBasePointX.Text = BasePointX
			txtBasePointY.Text = BasePointY
			txtBasePointZ.Text = BasePointZ
			
			txtFirstMin.Text = FirstRotaryMin
			txtFirstMax.Text = FirstRotaryMax
			
			txtSecondMin.Text = SecondRotaryMin
			txtSecondMax.Text = SecondRotaryMax
			
			cboMachSim.Items.Clear()
			
			' An empty stored name falls back to the same default as the template cases.
			If (MachineSimulator = "") Then
				MachineSimulator = "TableTable"
			End If
			
			Dim MachSimFile As String
			Dim sbuf As String
			
			MachSimFile = My.Application.Info.DirectoryPath & "\machsim.ini"
			
			FileOpen(1, MachSimFile, OpenMode.Input)
			While Not EOF(1)
				sbuf = LineInput(1)
				cboMachSim.Items.Add((sbuf))
			End While
			FileClose(1)
			
			Limit = cboMachSim.Items.Count - 1
			' Flag records whether the stored name matched a line. If it did not, the name is
			' appended and selected so it still appears; for example, with three lines and the
			' name "X", "X" becomes item 3 and is selected.
			Dim Flag As Short
			Flag = 0
			For Pos = 0 To Limit
				If (VB6.GetItemString(cboMachSim, Pos) = MachineSimulator) Then
					cboMachSim.SelectedIndex = Pos
					Flag = 1
					Exit For
				End If
			Next 
			If (Flag = 0) Then
				cboMachSim.Items.Add((MachineSimulator))
				Limit = cboMachSim.Items.Count - 1
				cboMachSim.SelectedIndex = Limit
			End If
			
		End If
	End Sub
	
	''' <summary>
	''' Sets this form's captions from the language file chosen by Preferences.
	''' </summary>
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
		
		' Any Preferences value not listed here leaves ENGFile without a file name.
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
		
		' This handler stays active for the whole read. Any later error, such as running out of
		' lines inside the caption block, also jumps to OpenError, which closes the file and
		' returns with whatever captions were set so far.
		On Error GoTo OpenError
		FileOpen(1, ENGFile, OpenMode.Input)
		GoTo GoodOpen
OpenError: 
		FileClose(1)
		Exit Sub
		
GoodOpen: 
		While Not EOF(1)
			sbuf = LineInput(1)
			' The block for this form starts at the line whose first six characters equal Tagg.
			' That line and the ones after it are used by position, each with its first 14
			' characters dropped; a 20-character line, for example, gives its last 6 characters.
			' The order of the reads below must match the line order in the file.
			If (VB.Left(sbuf, 6) = Tagg) Then
				Length = Len(sbuf)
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
				' These six entries are read and discarded so that the later captions stay aligned
				' with their lines.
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
				' One entry serves both minimum labels, and the next entry serves both maximum
				' labels.
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblFirstMin.Text = VB.Right(sbuf, Length - 14)
				lblSecondMin.Text = VB.Right(sbuf, Length - 14)
				sbuf = LineInput(1)
				Length = Len(sbuf)
				lblFirstMax.Text = VB.Right(sbuf, Length - 14)
				lblSecondMax.Text = VB.Right(sbuf, Length - 14)
				' Only the first tagged block is used.
				FileClose(1)
				Exit Sub
			End If
		End While
		' Reached when no line carries the tag, which leaves the captions unchanged.
		FileClose(1)
		
	End Sub
	
	Private Sub optSpinDir_Click(ByRef Index As Short)
		
	End Sub
	
	''' <summary>
	''' Runs after the key is released, so the typed character is already in the box. A key classed
	''' as non-numeric clears the whole text rather than removing that one character.
	''' </summary>
	Private Sub txtBasePointX_KeyUp(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtBasePointX.KeyUp
		Dim KeyCode As Short = eventArgs.KeyCode
		' Dividing KeyData by &H10000 keeps only the modifier bits. Shift = 1 therefore means
		' Shift alone; Shift combined with Ctrl or Alt gives another value and is not treated as
		' shifted.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		'Stops Spaces and other special Char's.
		
		Dim Length As Short
		Dim NumberValue As Short
		Dim CharValue As Short
		
		NumberValue = 0
		CharValue = 0
		
		' Top-row digits, codes 48 to 57, count as numbers unless Shift is held; shifted, they
		' count as rejected characters.
		If (KeyCode > 47 And KeyCode < 58) Then
			NumberValue = 1
			If (Shift = 1) Then
				NumberValue = 0
				CharValue = 1
			End If
		End If
		
		' These codes are the numeric keypad digits.
		If (KeyCode > 95 And KeyCode < 106) Then
			NumberValue = 1
		End If
		
		' Letters, codes 65 to 90, are always rejected.
		If (KeyCode > 64 And KeyCode < 91) Then
			CharValue = 1
		End If
		
		Select Case KeyCode
			Case 106 '*
				CharValue = 1
			Case 107 '+
				CharValue = 1
			Case 109 ' - Numeric keypad
				' A minus is kept only while it is the only character. Typing "-" into an empty
				' box leaves length 1 and it stays, but "12" followed by "-" gives length 3 and
				' the box clears.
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
				' The shifted form of this key is rejected even as the first character.
				If (Shift = 1) Then
					CharValue = 1
				End If
			Case 190 '.
				' The period is allowed; only its shifted form is rejected.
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
			' Codes 108 and 110 set neither flag, so they are accepted. The same holds for every
			' unlisted key, such as Backspace or the arrows.
			Case 108
			Case 110
		End Select
		
		' The text is cleared only when a rejected key was pressed and that key was not a digit.
		If (NumberValue = 0) Then
			If (CharValue = 1) Then
				txtBasePointX.Text = ""
			End If
		End If
	End Sub
	
	Private Sub txtBasePointX_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtBasePointX.Leave
		
		' An empty or non-numeric box becomes zero so that FormatNumber always gets a number. For example, "2.5"
		' is shown as "2.500000".
		If Not IsNumeric(txtBasePointX.Text) Then
			txtBasePointX.Text = "0.000000"
			txtBasePointX.Refresh()
		End If
		If (txtBasePointX.Text <> "") Then
			' Six decimals matches the defaults written by the load code.
			txtBasePointX.Text = FormatNumber(txtBasePointX.Text, 6)
		End If
		
	End Sub
End Class
