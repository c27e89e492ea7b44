' Loads a post source file into this form and fills the two token tables it uses. OpenSource takes
' a .SRC path from PostName or from an open dialog and reads only its first line. From that line
' it rejects the file, checks it through CheckSource, loads it through a fixed run of Insert and
' Calc routines, or hands it to another executable and ends this application. LoadModal and
' LoadNonModal fill Module1.CModal and Module1.NonModal by index, so the same index in both holds
' one token in its normal and its "!" form. State is shared through Module1 and the form's
' PostName.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Resolves the source path, classifies the file by its first line, and then either loads it
	''' here or launches the matching executable.
	''' </summary>
	Public Sub OpenSource()
		Dim textline As String
		Dim i As Integer
		Dim MacCode1 As String
		Dim MacCode2 As String
		Dim RetVal As Integer
		
		' The dialog is shown only when no path is set yet. The GoTo Batch jumps below re-enter
		' this block, so a rejected file always re-prompts, even if PostName was set before.
		If PostName = "" Then
Batch:
			dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
			dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
			dlgOpenOpen.FilterIndex = 1
			' This handler is armed before the dialog. If Cancel leaves FileName empty, PostName
			' becomes "" and opening that empty name at Batch2 raises an error, which lands on
			' ErrHandler and exits quietly.
			On Error GoTo ErrHandler
			dlgOpenOpen.FileName = ""
			dlgOpenOpen.ShowDialog()
			' Backslashes are normalised so the two-character prefix taken later is the drive
			' part, for example "C:" from "C:\posts\a.SRC".
			dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
			Module1.Path = dlgOpenOpen.FileName
			PostName = Module1.Path
		End If
		
Batch2: 
		' File number 1 is closed again before the handoff branches reuse the same number for
		' postinfo.
		FileOpen(1, PostName, OpenMode.Input)
		' From here on, an I/O error shows Msg1 and resumes at the statement after the failing
		' one, so the routine keeps going.
		On Error GoTo Reopen
		textline = LineInput(1)
		FileClose(1)
		
		' Only the first 15 characters are compared. A match shows Msg2 and sends the user back to
		' choose another file.
		If VB.Left(textline, 15) = "*     Universal" Then
            MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
			GoTo Batch
		End If
		
		' CheckSource reads Module1.Path, so the path is reassigned first. BadPath 3 abandons the
		' load and 2 re-prompts. Any other value continues. The external-template case skips this
		' check entirely.
		If Module1.Template <> "EXTERNAL_TEMPLATE" Then
			Module1.Path = PostName
			CheckSource()
			If Module1.BadPath = 3 Then Exit Sub
			If Module1.BadPath = 2 Then GoTo Batch
		End If
		
		' This is an exact, case-sensitive match on the whole first line. Only "*SIEMENST" is
		' loaded into this form.
		If textline = "*SIEMENST" Then 
			' The Insert and Calc calls run in this fixed order under a wait cursor, and the
			' cursor is restored before exiting.
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			Me.Text = PostName
			InsertHeader()
			InsertLathe()
			InsertSections()
			CalcInitCodes()
			CalcResetReg()
			CalcGcodeMcode()
			Me.Cursor = System.Windows.Forms.Cursors.Default
			Exit Sub
		Else
			' Each of the 32 mill entries is tried as "*" plus the entry. The first match hands
			' off and ends the program, so later entries are never checked.
			For i = 1 To 32 
				If textline = "*" & Module1.MillArray(i) Then
					' Keeps the first two characters of the path, for example "D:" for
					' "D:\jobs\part.SRC".
					MacCode1 = VB.Left(Module1.Path, 2)
Reopen1: 
					On Error GoTo Reopen
					' Output mode replaces any earlier postinfo. It gets three lines: the
					' NO_TEMPLATE marker, the full source path and the drive prefix.
					FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
					PrintLine(1, Module1.Path)
					PrintLine(1, MacCode1)
					FileClose(1)
					
					' Each entry runs an .exe of the same name in the application folder, except
					' HHM, which maps to Heidenm.exe.
					If Module1.MillArray(i) <> "HHM" Then
						MacCode2 = My.Application.Info.DirectoryPath & "\" & Module1.MillArray(i) & ".exe"
						txtMachCode.Text = MacCode2
					Else
						MacCode2 = My.Application.Info.DirectoryPath & "\Heidenm.exe"
						txtMachCode.Text = MacCode2
					End If
					' Shell starts the program with normal focus, and End then terminates this
					' application right away, so nothing after this point runs.
					RetVal = Shell(System.IO.Path.GetFullPath(MacCode2), vbNormalFocus)
					End
				End If
			Next i
			' The two lathe entries follow the same handoff as the mill loop, without a name
			' exception.
			For i = 1 To 2
				If textline = "*" & Module1.LatheArray(i) Then
					MacCode1 = VB.Left(Module1.Path, 2)
Reopen2: 
					On Error GoTo Reopen
					FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
                    PrintLine(1, "NO_TEMPLATE")
					PrintLine(1, Module1.Path)
					PrintLine(1, MacCode1)
					FileClose(1)
					MacCode2 = My.Application.Info.DirectoryPath & "\" & Module1.LatheArray(i) & ".exe"
					txtMachCode.Text = MacCode2
					RetVal = Shell(System.IO.Path.GetFullPath(MacCode2), vbNormalFocus)
					End
				End If
			Next i
		End If
' Reached by falling through when the first line matches no known header, and also through the
' error jump set before the dialog.
ErrHandler: 
		'User clicked Cancel button
		Exit Sub
' Resume Next continues after the failing statement, so a failed open or read does not stop the
' remaining steps.
Reopen: MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next
	End Sub
	
	''' <summary>
	''' Fills CModal slots 1 to 125 with output-format tokens. NonModal uses the same index layout,
	''' so code can switch between the two forms of a token by index.
	''' </summary>
	Public Sub LoadModal()
		
		' Slots 1 to 8 hold structural tokens such as sequence number, end of line and program
		' number. They are identical in both tables.
		Module1.CModal(1) = ":T:"
		Module1.CModal(2) = "<N>"
		' Only this token carries a real line break after it.
		Module1.CModal(3) = "<EOL>" & vbCrLf
		Module1.CModal(4) = "O<""%4LT"":program_number>"
		Module1.CModal(5) = ":<""%4LT"":program_number>"
		Module1.CModal(6) = "<P_SEQ>"
		Module1.CModal(7) = "<Q_SEQ>"
		Module1.CModal(8) = "<attributes>"
		Module1.CModal(9) = "<G:00>"
		Module1.CModal(10) = "<G:01>"
		Module1.CModal(11) = "<G:ARC_DIR>"
		Module1.CModal(12) = "<G:04>"
		Module1.CModal(13) = "<Z:z_preset>"
		Module1.CModal(14) = "<X:x_preset>"
		Module1.CModal(15) = "<Z:w_preset>"
		Module1.CModal(16) = "<G:ENGMET>"
		Module1.CModal(17) = "<G:20>"
		Module1.CModal(18) = "<G:21>"
		Module1.CModal(19) = "<G:28>"
		Module1.CModal(20) = "<G:30>"
		Module1.CModal(21) = "<G:40>"
		Module1.CModal(22) = "<G:41>"
		Module1.CModal(23) = "<G:42>"
		Module1.CModal(24) = "<G:COMP>"
		Module1.CModal(25) = "<X:u_preset>"
		Module1.CModal(26) = " S<""%4T"":maximum_rpm>"
		Module1.CModal(27) = "<G:32>"
		Module1.CModal(28) = "<G:70>"
		Module1.CModal(29) = "<G:71>"
		Module1.CModal(30) = "<G:72>"
		Module1.CModal(31) = "<G:74>"
		Module1.CModal(32) = "<G:76>"
		Module1.CModal(33) = "<X_FINISH>"
		Module1.CModal(34) = "<G:96>"
		Module1.CModal(35) = "<G:97>"
		Module1.CModal(36) = "<M:starting_sync_number>"
		Module1.CModal(37) = "<Z_FINISH>"
		Module1.CModal(38) = "<CUT_AMOUNT>"
		Module1.CModal(39) = "<TAPER>"
		Module1.CModal(40) = "<THREAD_HEIGHT>"
		Module1.CModal(41) = "<THREAD_FIRST_CUT>"
		Module1.CModal(42) = "<INFEED_ANGLE>"
		Module1.CModal(43) = "<X:bar_x_rapid>"
		Module1.CModal(44) = "<X:bar_x_depth>"
		Module1.CModal(45) = "<Z:bar_z_rapid>"
		Module1.CModal(47) = "<G:90>"
		Module1.CModal(48) = "<G:ABSINC>"
		Module1.CModal(49) = "<G:91>"
		Module1.CModal(50) = "<G:SPEED_TYPE>"
		Module1.CModal(51) = "<G:98>"
		Module1.CModal(52) = "<G:FEED_TYPE>"
		Module1.CModal(53) = "<G:99>"
		Module1.CModal(54) = "<G:50>"
		Module1.CModal(55) = "<M:00>"
		Module1.CModal(56) = "<M:01>"
		Module1.CModal(57) = "<M:02>"
		Module1.CModal(58) = "<M:03>"
		Module1.CModal(59) = "<M:04>"
		Module1.CModal(60) = "<M:05>"
		Module1.CModal(61) = "<M:06>"
		Module1.CModal(62) = "<M:07>"
		Module1.CModal(63) = "<M:08>"
		Module1.CModal(64) = "<M:09>"
		Module1.CModal(65) = "<M:13>"
		Module1.CModal(66) = "<M:14>"
		Module1.CModal(67) = "<M:19>"
		Module1.CModal(68) = "<M:30>"
		Module1.CModal(69) = "<M:98>"
		Module1.CModal(70) = "<M:99>"
		Module1.CModal(71) = "<M:SPINDLE_DIR>"
		Module1.CModal(72) = "<M:COOLANT_TYPE>"
		Module1.CModal(73) = "<M:SPINDLE_COOLANT>"
		' Slots 74 and 75 hold open prefixes with no closing bracket, so a code number can be
		' appended to form a complete token.
		Module1.CModal(74) = "<G:"
		Module1.CModal(75) = "<M:"
		Module1.CModal(76) = "<Z:bar_z_depth>"
		Module1.CModal(77) = "<PARTS_OUT>"
		Module1.CModal(78) = "<Z:bar_z_pullout>"
		Module1.CModal(79) = "<G:70>"
		Module1.CModal(80) = "<F>"
		Module1.CModal(81) = "<G:71>"
		Module1.CModal(82) = "<I>"
		Module1.CModal(83) = "<K>"
		' Some slots repeat a token held elsewhere, for example "<G:70>" at 28 and 79. A lookup by
		' value therefore matches the lower index first.
		Module1.CModal(84) = "%"
		Module1.CModal(85) = "<F:bar_feed>"
		Module1.CModal(86) = " P<%:dwell>"
		Module1.CModal(87) = "<S>"
		Module1.CModal(88) = "<T><""%2LT"":TOOL>"
		Module1.CModal(89) = "<X>"
		Module1.CModal(90) = "<PARTS_IN>"
		Module1.CModal(91) = "<Z>"
		Module1.CModal(92) = "<R>"
		Module1.CModal(93) = "<G:33>"
		Module1.CModal(94) = "<SUB_PECK>"
		Module1.CModal(95) = "<G:72>"
		Module1.CModal(96) = "<G:73>"
		Module1.CModal(97) = "<G:ENGMET>"
		Module1.CModal(98) = "<G:74>"
		Module1.CModal(99) = "<G:76>"
		Module1.CModal(100) = "<G:78>"
		Module1.CModal(101) = "<G:92>"
		Module1.CModal(102) = "<G:94>"
		Module1.CModal(103) = "<T:FIRST_TOOL>"
		Module1.CModal(104) = "<T:NEXT_TOOL>"
		Module1.CModal(105) = "<T:LAST_TOOL>"
		Module1.CModal(106) = "<TOOL_COMMENT>"
		' Slots 107 to 110 are fixed literal axis words rather than tokens.
		Module1.CModal(107) = " X0"
		Module1.CModal(108) = " W0"
		Module1.CModal(109) = " Z0"
		Module1.CModal(110) = " U0"
		Module1.CModal(111) = "<G:95>"
		Module1.CModal(112) = "<G:92>"
		Module1.CModal(113) = ""
		Module1.CModal(114) = "<PROGRAM_NAME>"
		Module1.CModal(115) = "<BLANK>"
		Module1.CModal(116) = "<S_PART_NUMBER>"
		Module1.CModal(117) = "<S_PART_NAME>"
		Module1.CModal(118) = "<S_CUSTOMER_NAME>"
		Module1.CModal(119) = "<S_PROGRAMMER>"
		Module1.CModal(120) = "<S_OPERATION_NUMBER>"
		Module1.CModal(121) = "<S_DATE>"
		Module1.CModal(122) = "<G:FEED_TYPE>"
		Module1.CModal(123) = "<G:78>"
		Module1.CModal(124) = "<G:21>"
		Module1.CModal(125) = "<S_REVISION>"
	End Sub
	
	''' <summary>
	''' Builds the "!" version of every CModal slot. The marker goes after the letter or name, as in
	''' "&lt;G!:00&gt;" for "&lt;G:00&gt;" or "&lt;F!&gt;" for "&lt;F&gt;".
	''' </summary>
	Public Sub LoadNonModal()
		
		' Slots 1 to 8, 26, 84, 86 and 106 to 121 stay identical to CModal because they carry no
		' "!" marker.
		Module1.NonModal(1) = ":T:"
		Module1.NonModal(2) = "<N>"
		Module1.NonModal(3) = "<EOL>" & vbCrLf
		Module1.NonModal(4) = "O<""%4LT"":program_number>"
		Module1.NonModal(5) = ":<""%4LT"":program_number>"
		Module1.NonModal(6) = "<P_SEQ>"
		Module1.NonModal(7) = "<Q_SEQ>"
		Module1.NonModal(8) = "<attributes>"
		Module1.NonModal(9) = "<G!:00>"
		Module1.NonModal(10) = "<G!:01>"
		Module1.NonModal(11) = "<G!:ARC_DIR>"
		Module1.NonModal(12) = "<G!:04>"
		Module1.NonModal(13) = "<Z!:z_preset>"
		Module1.NonModal(14) = "<X!:x_preset>"
		Module1.NonModal(15) = "<Z!:w_preset>"
		Module1.NonModal(16) = "<G!:ENGMET>"
		Module1.NonModal(17) = "<G!:20>"
		Module1.NonModal(18) = "<G!:21>"
		Module1.NonModal(19) = "<G!:28>"
		Module1.NonModal(20) = "<G!:30>"
		Module1.NonModal(21) = "<G!:40>"
		Module1.NonModal(22) = "<G!:41>"
		Module1.NonModal(23) = "<G!:42>"
		Module1.NonModal(24) = "<G!:COMP>"
		Module1.NonModal(25) = "<X!:u_preset>"
		Module1.NonModal(26) = " S<""%4T"":maximum_rpm>"
		Module1.NonModal(27) = "<G!:32>"
		Module1.NonModal(28) = "<G!:70>"
		Module1.NonModal(29) = "<G!:71>"
		Module1.NonModal(30) = "<G!:72>"
		Module1.NonModal(31) = "<G!:74>"
		Module1.NonModal(32) = "<G!:76>"
		Module1.NonModal(33) = "<X_FINISH!>"
		Module1.NonModal(34) = "<G!:96>"
		Module1.NonModal(35) = "<G!:97>"
		Module1.NonModal(36) = "<M!:starting_sync_number>"
		Module1.NonModal(37) = "<Z_FINISH!>"
		Module1.NonModal(38) = "<CUT_AMOUNT!>"
		Module1.NonModal(39) = "<TAPER!>"
		Module1.NonModal(40) = "<THREAD_HEIGHT!>"
		Module1.NonModal(41) = "<THREAD_FIRST_CUT!>"
		Module1.NonModal(42) = "<INFEED_ANGLE!>"
		Module1.NonModal(43) = "<X!:bar_x_rapid>"
		Module1.NonModal(44) = "<X!:bar_x_depth>"
		Module1.NonModal(45) = "<Z!:bar_z_rapid>"
		Module1.NonModal(47) = "<G!:90>"
		Module1.NonModal(48) = "<G!:ABSINC>"
		Module1.NonModal(49) = "<G!:91>"
		Module1.NonModal(50) = "<G!:SPEED_TYPE>"
		Module1.NonModal(51) = "<G!:98>"
		Module1.NonModal(52) = "<G!:FEED_TYPE>"
		Module1.NonModal(53) = "<G!:99>"
		Module1.NonModal(54) = "<G!:50>"
		Module1.NonModal(55) = "<M!:00>"
		Module1.NonModal(56) = "<M!:01>"
		Module1.NonModal(57) = "<M!:02>"
		Module1.NonModal(58) = "<M!:03>"
		Module1.NonModal(59) = "<M!:04>"
		Module1.NonModal(60) = "<M!:05>"
		Module1.NonModal(61) = "<M!:06>"
		Module1.NonModal(62) = "<M!:07>"
		Module1.NonModal(63) = "<M!:08>"
		Module1.NonModal(64) = "<M!:09>"
		Module1.NonModal(65) = "<M!:13>"
		Module1.NonModal(66) = "<M!:14>"
		Module1.NonModal(67) = "<M!:19>"
		Module1.NonModal(68) = "<M!:30>"
		Module1.NonModal(69) = "<M!:98>"
		Module1.NonModal(70) = "<M!:99>"
		Module1.NonModal(71) = "<M!:SPINDLE_DIR>"
		Module1.NonModal(72) = "<M!:COOLANT_TYPE>"
		Module1.NonModal(73) = "<M!:SPINDLE_COOLANT>"
		' These "!" prefixes pair with the open prefixes at CModal 74 and 75.
		Module1.NonModal(74) = "<G!:"
		Module1.NonModal(75) = "<M!:"
		Module1.NonModal(76) = "<Z!:bar_z_depth>"
		Module1.NonModal(77) = "<PARTS_OUT!>"
		Module1.NonModal(78) = "<Z!:bar_z_pullout>"
		Module1.NonModal(79) = "<G!:70>"
		Module1.NonModal(80) = "<F!>"
		Module1.NonModal(81) = "<G!:71>"
		Module1.NonModal(82) = "<I!>"
		Module1.NonModal(83) = "<K!>"
		Module1.NonModal(84) = "%"
		Module1.NonModal(85) = "<F!:bar_feed>"
		Module1.NonModal(86) = " P<%:dwell>"
		Module1.NonModal(87) = "<S!>"
		Module1.NonModal(88) = "<T!><""%2LT"":TOOL>"
		Module1.NonModal(89) = "<X!>"
		Module1.NonModal(90) = "<PARTS_IN!>"
		Module1.NonModal(91) = "<Z!>"
		Module1.NonModal(92) = "<R!>"
		Module1.NonModal(93) = "<G!:33>"
		Module1.NonModal(94) = "<SUB_PECK!>"
		Module1.NonModal(95) = "<G!:72>"
		Module1.NonModal(96) = "<G!:73>"
		Module1.NonModal(97) = "<G!:ENGMET>"
		Module1.NonModal(98) = "<G!:74>"
		Module1.NonModal(99) = "<G!:76>"
		Module1.NonModal(100) = "<G!:78>"
		Module1.NonModal(101) = "<G!:92>"
		Module1.NonModal(102) = "<G!:94>"
		Module1.NonModal(103) = "<T!:FIRST_TOOL>"
		Module1.NonModal(104) = "<T!:NEXT_TOOL>"
		Module1.NonModal(105) = "<T!:LAST_TOOL>"
		Module1.NonModal(106) = "<TOOL_COMMENT>"
		Module1.NonModal(107) = " X0"
		Module1.NonModal(108) = " W0"
		Module1.NonModal(109) = " Z0"
		Module1.NonModal(110) = " U0"
		Module1.NonModal(111) = "<G!:95>"
		Module1.NonModal(112) = "<G!:92>"
		Module1.NonModal(113) = ""
		Module1.NonModal(114) = "<PROGRAM_NAME>"
		Module1.NonModal(115) = "<BLANK>"
		Module1.NonModal(116) = "<S_PART_NUMBER>"
		Module1.NonModal(117) = "<S_PART_NAME>"
		Module1.NonModal(118) = "<S_CUSTOMER_NAME>"
		Module1.NonModal(119) = "<S_PROGRAMMER>"
		Module1.NonModal(120) = "<S_OPERATION_NUMBER>"
		Module1.NonModal(121) = "<S_DATE>"
		Module1.NonModal(122) = "<G!:FEED_TYPE>"
		Module1.NonModal(123) = "<G!:78>"
		Module1.NonModal(124) = "<G!:21>"
		Module1.NonModal(125) = "<S_REVISION!>"
	End Sub
	
End Class
