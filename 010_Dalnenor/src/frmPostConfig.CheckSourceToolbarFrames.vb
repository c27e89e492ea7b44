' Checks the library and include references in a post-processor source file, runs the form's
' toolbar commands, enables editor menus from registry lookups, and builds operation blocks from
' checkbox groups. CheckSource loads the file at Path into the shared SaveFiles buffer. For each
' ":LIBRARY=" or ":INCLUDE=" line it sets CommandPath and SPath, then calls FileExists,
' ChangePaths or FilesExist, which report back through the shared BadPath flag. When FilesExist
' finds nothing, it shows frmPath and sets BadPath to 1, and CheckSource then starts over from a
' fresh read. The frame handlers each replace a code text box with an :OPERID block whose
' :OPERLIST lines follow the checked boxes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Reads the file line by line into SaveFiles, then scans it in order, stopping at the first
	''' reference that ends the scan or sets BadPath to 1 or 2. The "GoTo 22" at the end jumps back
	''' to the clearing loop, so a BadPath of 1 makes the whole read-and-scan run again.
	''' </summary>
	Public Sub CheckSource()
		
22:     For LineCount = 1 To 10000
			' Empties every slot before each read, including each restart caused by BadPath = 1,
			' so the buffer holds only the current file's lines.
			SaveFiles(LineCount) = ""
		Next LineCount
		
24:     On Error GoTo SaveError
		
		Dim X As Short
		Dim PostJunk As String
		Dim ReadLine As String
		Dim Paths As Short
		
		' X is the next free slot. After the read loop it is one past the last line, so a 3-line
		' file fills slots 1 to 3 and leaves X = 4.
		X = 1
		' File number 1 is shared with the FileClose in SaveError. A missing Path raises an error
		' here that goes straight to that handler.
		FileOpen(1, Path, OpenMode.Input)
		
28:     Do While Not EOF(1)
			ReadLine = LineInput(1)
			
			SaveFiles(X) = ReadLine
			X = X + 1
		Loop 
		
		FileClose(1)
		
		' The "Done" sentinel marks the end of the file's lines for the scan below. A source line
		' whose whole text is "Done" would also end the scan at that point.
		SaveFiles(X) = "Done"
		' BadPath starts at 0 so that only the routines called during this scan can set it.
		BadPath = 0
		
34:     On Error GoTo SaveError
		
		' The bound includes X itself so that the sentinel slot is reached and ends the loop.
		For LineCount = 1 To X
			
			If SaveFiles(LineCount) = "Done" Then Exit For
39:         If VB.Left(SaveFiles(LineCount), 9) = ":LIBRARY=" Then
				
				' CommandPath keeps the whole line, prefix included, in upper case. FilesExist
				' strips the 9-character prefix later, and SPath keeps the full line for the
				' frmPath dialog.
				CommandPath = UCase(SaveFiles(LineCount))
41:             SPath = CommandPath
				
43:             If Mid(SaveFiles(LineCount), 10, 1) = "." Then
					' ":LIBRARY=" is 9 characters, so position 10 is the first path character. "."
					' (for example ":LIBRARY=.\MILL.LIB") goes to FileExists and ends CheckSource
					' at this reference. A ":" at position 11 (for example
					' ":LIBRARY=C:\POST\MILL.LIB") goes to FilesExist. Anything else goes to
					' ChangePaths.
					BadPath = 0
					FileExists()
					
46:                 Exit Sub
				ElseIf Mid(SaveFiles(LineCount), 11, 1) <> ":" Then 
					
					' A BadPath of 1 or 2 from ChangePaths stops checking the remaining lines.
					' Only a 1 triggers the restart after the loop.
					ChangePaths()
					
49:                 If BadPath = 1 Then Exit For
50:                 If BadPath = 2 Then Exit For
				Else
					
					' The reference has a drive letter, so FilesExist checks it with Dir. A
					' BadPath of 1 leaves the loop and triggers the restart.
					FilesExist()
					
53:                 If BadPath = 1 Then Exit For
54:                 If BadPath = 2 Then Exit For
				End If
			End If
57:         If VB.Left(SaveFiles(LineCount), 9) = ":INCLUDE=" Then
				
				' The ":INCLUDE=" prefix is also 9 characters, so the character positions and the
				' branching are identical to the ":LIBRARY=" case. A change to one branch usually
				' belongs in both.
				CommandPath = UCase(SaveFiles(LineCount))
59:             SPath = CommandPath
				
61:             If Mid(SaveFiles(LineCount), 10, 1) = "." Then
					' Same relative-path case as for libraries: FileExists runs and CheckSource
					' ends without checking later lines.
					BadPath = 0
					FileExists()
					
64:                 Exit Sub
				ElseIf Mid(SaveFiles(LineCount), 11, 1) <> ":" Then 
					
					' Same as the library case: no drive letter, so ChangePaths handles the path.
					ChangePaths()
					
67:                 If BadPath = 1 Then Exit For
68:                 If BadPath = 2 Then Exit For
				Else
					
					' Same as the library case: a drive-qualified include path checked by
					' FilesExist.
					FilesExist()
					
71:                 If BadPath = 1 Then Exit For
72:                 If BadPath = 2 Then Exit For
				End If
			End If
		Next LineCount
		
75:     If BadPath = 1 Then GoTo 22
		
' Keeps the normal path from falling into the error handler.
Exit Sub

' Reached from any runtime error in this routine, and from errors in called routines that do not
' handle them themselves. It closes file 1 and shows only the error number.
SaveError: 
		FileClose(1)
		MsgBox(Err.Number, MsgBoxStyle.Critical, "CheckSource")
	End Sub
	
	''' <summary>
	''' Checks that a drive-qualified reference in CommandPath points at an existing file. If it
	''' does not, this routine marks BadPath = 1 and asks the user for a new path through frmPath.
	''' </summary>
	Public Sub FilesExist()
		
82:     On Error GoTo NoDirExists
		
		Dim CommandLength As Short
		Dim FirstLetter As String
		Dim Direct As String
		Dim Text1 As String
		Dim Paths As Short
		
		CommandLength = Len(CommandPath)
		FirstLetter = VB.Left(CommandPath, 1)
		' Drops the 9-character prefix. For ":LIBRARY=C:\POST\MILL.LIB" (length 25), Right(…, 16)
		' gives "C:\POST\MILL.LIB".
		FirstLetter = VB.Right(CommandPath, CommandLength - 9)
		' Dir returns an empty string when nothing matches. A malformed name raises error 52,
		' which NoDirExists turns into the same empty result.
		Text1 = Dir(FirstLetter, FileAttribute.Normal)
		Paths = 0
		
92:     SourcePath = UCase(FirstLetter)
93:     GenName = ""
		' GenName stays empty unless the path ends in MILL.LIB or LATHE.LIB. Both checks are
		' suffix matches on the upper-cased path.
		If VB.Right(SourcePath, 8) = "MILL.LIB" Then GenName = "MILL.LIB"
		If VB.Right(SourcePath, 9) = "LATHE.LIB" Then GenName = "LATHE.LIB"
		
NoDirectory: 
		' An empty Dir result means the file was not found. frmPath is pre-filled with the full
		' reference line and shown modally, so CheckSource sees BadPath = 1 only after the dialog
		' closes.
		If Text1 = "" Then
			BadPath = 1
			frmPath.txtRename.Text = SPath
			frmPath.ShowDialog()
		End If
		Exit Sub
		
NoDirExists: 
		' Only error 52 is treated as "not found" and resumed into the dialog. Any other error
		' leaves through End Sub without changing BadPath.
		If Err.Number = 52 Then
			Err.Clear()
			Text1 = ""
			Resume NoDirectory
		End If
	End Sub
	
	''' <summary>
	''' Disables the optional editor menus first, then enables each one only when the matching
	''' registry query has produced a non-empty path. AdobeRegistryQuery has to run before the MPS
	''' help check because that check also needs AdobePath.
	''' </summary>
	Public Sub RegQuerys()
		
		AdobeRegistryQuery()
		mnuMPSEditor(1).Enabled = False
		mnuMPSEditor(2).Enabled = False
		mnuEDMEditor(1).Enabled = False
		mnuEDMEditor(2).Enabled = False
		mnuEDMEditor(3).Enabled = False
		mnuECEditor.Enabled = True
		' The EC editor menu is enabled without any lookup. Its path is always the "EC Editor"
		' folder under the application directory.
		ECEditorPath = My.Application.Info.DirectoryPath & "\EC Editor\EC_edit.exe"
		
		RegistryQuery()
		If MPSEditorPath <> "" Then mnuMPSEditor(1).Enabled = True
		' The MPS help entry needs both its own help path and an Adobe reader path.
		If MPSHelpPath <> "" And AdobePath <> "" Then mnuMPSEditor(2).Enabled = True
		
		EDMRegistryQuery()
		If EDMEditorPath <> "" Then mnuEDMEditor(1).Enabled = True
		If EDMEditorSetupPath <> "" Then mnuEDMEditor(2).Enabled = True
		If EDMHelpPath <> "" Then mnuEDMEditor(3).Enabled = True
		
	End Sub
	
	Private Sub _SSTab1_TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _SSTab1_TabPage6.Click
		
	End Sub
	
	''' <summary>
	''' Dispatches on the clicked button's Text, so changing a button's caption disconnects it from
	''' its action here.
	''' </summary>
	Private Sub tbrToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tbrToolBar.ItemClicked
		
		Select Case e.ClickedItem.Text
			Case "Close"
                Dim Msg As Short
                ' Yes saves the source and then launches post.exe, No launches it without saving,
                ' and Cancel does nothing. The prompt shows Msg34 followed by the form caption.
                Msg = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "")
				
				If Msg = MsgBoxResult.Yes Then
					SaveFile()
					
                    ' Direct keeps only the first two characters of the chosen folder, for example
                    ' "C:" from "C:\POST".
                    If TestDirectory = "" Then Direct = My.Application.Info.DirectoryPath Else Direct = TestDirectory
					Direct = VB.Left(Direct, 2)

                    Dim resultB As Integer
                    ' post.exe is started from TestDirectory when that is set, otherwise from the
                    ' application folder. Shell returns the new process's ID.
                    If TestDirectory = "" Then resultB = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), vbNormalFocus) Else resultB = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), vbNormalFocus)
                ElseIf Msg = MsgBoxResult.No Then

                    If TestDirectory = "" Then Direct = My.Application.Info.DirectoryPath Else Direct = TestDirectory
                    Direct = VB.Left(Direct, 2)
                    Dim resultA As Integer
                    If TestDirectory = "" Then resultA = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), vbNormalFocus) Else resultA = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), vbNormalFocus)

                ElseIf Msg = MsgBoxResult.Cancel Then
                End If

            Case "Open Source"
                Dim Msg4 As Short
                ' Same save prompt as Close: Yes saves and then opens, No opens without saving,
                ' and Cancel does nothing.
                Msg4 = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "")

                If Msg4 = MsgBoxResult.Yes Then
                    SaveFile()
                    OpenFile()
                ElseIf Msg4 = MsgBoxResult.No Then
                    OpenFile()
                ElseIf Msg4 = MsgBoxResult.Cancel Then
                Else
                End If
            Case "Save Source"
                ' A source built from the external template goes through SaveFileAs, which asks
                ' for a file name, rather than being saved in place.
                If Template = "EXTERNAL_TEMPLATE" Then
                    SaveFileAs()
                Else
                    SaveFile()
                End If
            Case "Delete Source"
                Dim Msg2 As Short
                ' Same save prompt again: Yes saves before showing frmDelete, No shows it
                ' directly.
                Msg2 = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "")

                If Msg2 = MsgBoxResult.Yes Then
                    SaveFile()
                    frmDelete.Show()
                ElseIf Msg2 = MsgBoxResult.No Then
                    frmDelete.Show()
                ElseIf Msg2 = MsgBoxResult.Cancel Then
                End If
            Case "Print"
            Case "Cut"
                CutFile()
            Case "Copy"
                ' An empty selection leaves the clipboard untouched.
                If txtWindow.SelectedText = "" Then Exit Sub
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(txtWindow.SelectedText)
            Case "Paste"
                PasteFile()
            Case "Undo"
                Dim UndoValue As Short

                ' Undolist fills upward from slot 0. The loop finds the first empty slot, restores
                ' the entry just below it and clears that entry. With slots 0 to 2 filled,
                ' UndoValue reaches 3 and Undolist(2) is restored.
                For UndoValue = 0 To 20
                    ' An empty slot 0 means there is nothing to undo. It also ensures that
                    ' UndoValue - 1 is never -1 on the first pass.
                    If Undolist(0) = "" Then Exit Sub
                    If Undolist(UndoValue) = "" Then
                        txtWindow.Text = Undolist(UndoValue - 1)
                        Undolist(UndoValue - 1) = ""
                        Exit Sub
                    End If
                Next UndoValue

            Case "Item Help"
                ' Puts the form into What's This help mode so that the next click on a control
                ' shows its help.
                VB6.WhatsThisMode(Me)
        End Select
		
	End Sub

	''' <summary>
	''' Each click replaces the whole box text with a fresh block: a separator line, :OPERID, one
	''' :OPERLIST line per checked box in index order, and :OPEREND. Under Option Strict Off, a
	''' non-zero CheckState counts as True, so both Checked and Indeterminate add their line.
	''' </summary>
	Private Sub _fra2Axis_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_1.MouseClick
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_POCKET" & vbCrLf
		If chkPocket(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPocket(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkPocket(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPocket(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPocket(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf

	End Sub

	Private Sub _fra2Axis_3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_3.MouseClick
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_LACE" & vbCrLf
		If chkLace(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkLace(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkLace(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkLace(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkLace(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf

	End Sub

	''' <summary>
	''' The profile block has seven options, and its two extra options come before the five shared
	''' by the other mill blocks.
	''' </summary>
	Private Sub _fra2Axis_2_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_2.MouseClick
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROFILE" & vbCrLf
		If chkProfile(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=machine compensation" & vbCrLf
		If chkProfile(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=display tool offset" & vbCrLf
		If chkProfile(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkProfile(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkProfile(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkProfile(6).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkProfile(7).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf

	End Sub

	Private Sub _fra2Axis_4_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_4.MouseClick
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MISC" & vbCrLf
		If chkMisc(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkMisc(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkMisc(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkMisc(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkMisc(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf


	End Sub

	''' <summary>
	''' The macro block offers only two options.
	''' </summary>
	Private Sub _fra2Axis_5_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) 
		txtMillCode.Text = "*-----------------------------------" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MACRO" & vbCrLf
		If chkMacro(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=using work coord" & vbCrLf
		If chkMacro(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
		txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf

	End Sub

	''' <summary>
	''' The 3D handlers follow the same block pattern as the 2-axis ones but write to txtMill3DCode,
	''' so each click replaces whatever any other 3D handler wrote there.
	''' </summary>
	Private Sub _fraMillSlice_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillSlice_1.MouseClick
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_SLICE_CUT" & vbCrLf
		If chkSlice(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkSlice(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkSlice(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkSlice(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkSlice(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' The UV cut block uses the same five options, in the same order, as the slice block.
	''' </summary>
	Private Sub _fraMillUV_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillUV_1.MouseClick
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_UV_CUT" & vbCrLf
		If chkUV(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkUV(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkUV(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkUV(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkUV(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' The curve cut block uses the same five options and overwrites txtMill3DCode in the same way.
	''' </summary>
	Private Sub _fraMillCurve_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillCurve_1.MouseClick
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_CURVE_CUT" & vbCrLf
		If chkCurve(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkCurve(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkCurve(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkCurve(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkCurve(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' The freeform block follows the same five-option pattern in txtMill3DCode.
	''' </summary>
	Private Sub _fraMillFree_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillFree_1.MouseClick
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
		If chkFree(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkFree(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkFree(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkFree(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkFree(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' The rough cut block follows the same five-option pattern.
	''' </summary>
	Private Sub _fraMillRough_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillRough_1.MouseClick
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_ROUGH_CUT" & vbCrLf
		If chkRough(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkRough(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkRough(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkRough(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkRough(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' The topo cut block follows the same five-option pattern.
	''' </summary>
	Private Sub _fraMillTopo_1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillTopo_1.MouseClick
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_TOPO_CUT" & vbCrLf
		If chkTopo(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkTopo(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkTopo(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkTopo(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkTopo(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' The pencil cut block follows the same pattern, with the chkPencil boxes deciding which
	''' :OPERLIST lines appear.
	''' </summary>
	Private Sub fraPencilCut_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPencilCut.MouseClick
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_PENCIL_CUT" & vbCrLf
		If chkPencil(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkPencil(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkPencil(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkPencil(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkPencil(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' The drilling block goes to its own box, txtDrillCode, and adds an :OPERSUB=DRILLING line
	''' right after :OPERID, before the option lines.
	''' </summary>
	Private Sub fraOperDrill_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraOperDrill.MouseClick
		txtDrillCode.Text = "*-----------------------------------" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=DRILLING" & vbCrLf
		If chkDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
		If chkDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=work coord" & vbCrLf
		If chkDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
		If chkDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
		If chkDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
		txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf
	End Sub

End Class
