' OpenFile asks for a .SRC source file, checks its first line against known machine header tags,
' and reopens the dialog until a file passes. Unless the template is EXTERNAL_TEMPLATE,
' CheckSource then decides through BadPath whether to stop, ask again or continue. A header of
' exactly *FADALM is loaded into this form by the Insert and Calc routines, and a .kin file with
' the same name, if present, fills the kinematic fields, with defaults for lines it lacks. Any
' other header that matches a Module1.MillArray entry is handed to a separate executable through a
' postinfo file, and this program ends.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Public Sub OpenFile()
		Dim holder, HolderPath As String
		Dim Temp As Integer
		Dim MachHolder As String
		Dim PathLength As Short
		Dim PathName As String
LoadIt: 
		'Load the Source file
		dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
		dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
		On Error GoTo OpenFile_Error
		' Clearing the name means a cancelled dialog leaves it empty, so FileOpen below fails and
		' the OpenFile_Error handler exits quietly.
		dlgOpenOpen.FileName = ""
		dlgOpenOpen.ShowDialog()
		dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
		
		Path = dlgOpenOpen.FileName
		
		UpdateMenu()
		FileOpen(1, Path, OpenMode.Input)
		' From here on, errors show Msg1 and resume at the next statement, so a failed read goes
		' on with whatever holder already holds.
		On Error GoTo OpenFile_Error1
		holder = LineInput(1)
		FileClose(1)
		
		Dim FileGood As Short
		FileGood = 0
		' These are prefix tests, so a header such as "*FANUCM extra" also counts as good.
		If Microsoft.VisualBasic.Left(holder, 5) = "*CINM" Then
			FileGood = 1
		End If
		If Microsoft.VisualBasic.Left(holder, 7) = "*FADALM" Then
			FileGood = 1
		End If
		If Microsoft.VisualBasic.Left(holder, 7) = "*FANUCM" Then
			FileGood = 1
		End If
		If Microsoft.VisualBasic.Left(holder, 4) = "*HHM" Then
			FileGood = 1
		End If
		If Microsoft.VisualBasic.Left(holder, 9) = "*SIEMENSM" Then
			FileGood = 1
		End If
		If Microsoft.VisualBasic.Left(holder, 7) = "*FANUCT" Then
			FileGood = 1
		End If
		If Microsoft.VisualBasic.Left(holder, 7) = "*OKUMAL" Then
			FileGood = 1
		End If
		If Microsoft.VisualBasic.Left(holder, 9) = "*SIEMENST" Then
			FileGood = 1
		End If
		' A rejected header goes back to LoadIt and shows the dialog again.
		If FileGood = 0 Then
			MsgBox(Msg2, MsgBoxStyle.OKOnly, Msg12)
			GoTo LoadIt
		End If
		
		If Template <> "EXTERNAL_TEMPLATE" Then
			' CheckSource sets BadPath: 3 abandons the load, 2 asks for another file, and any
			' other value continues.
			CheckSource()
			If BadPath = 3 Then
				Exit Sub
			ElseIf BadPath = 2 Then 
				GoTo LoadIt
			End If
		End If
		' This is an exact match, unlike the prefix tests above, so "*FADALM extra" skips this
		' branch and reaches the MillArray loop.
		If holder = "*FADALM" Then
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			Me.Text = Path
			
			PathLength = Len(Path)
			OldSource = Path
			PostName = Path
			
			InsertHeader()
			InsertDrill()
			InsertMill()
			InsertSections()
			CalcInitCodes()
			CalcResetReg()
			CalcGcodeMcode()
			
			Dim KinFileName As String
			PathLength = Len(Path)
			'Check to see if there is an associated kin file
			KinFileName = Microsoft.VisualBasic.Left(Path, PathLength - 3) & "kin"
			PathName = Dir(KinFileName)
			If PathName <> "" Then
				FirstLoad = 1
				KinFile = 1
				FileOpen(1, KinFileName, OpenMode.Input)
				' The first eleven lines are read in a fixed order: axis type, coordinate type,
				' then three values each for the spindle, the first rotary and the second rotary
				' direction.
				AxisType = LineInput(1)
				CoordType = LineInput(1)
				SpindleDir(1) = LineInput(1)
				SpindleDir(2) = LineInput(1)
				SpindleDir(3) = LineInput(1)
				FirstRotaryDir(1) = LineInput(1)
				FirstRotaryDir(2) = LineInput(1)
				FirstRotaryDir(3) = LineInput(1)
				SecondRotaryDir(1) = LineInput(1)
				SecondRotaryDir(2) = LineInput(1)
				SecondRotaryDir(3) = LineInput(1)
				'Next need part orientation
				'Check for end of file
				Dim N As Integer
				' A kin file that ends here gets a zero base point, rotary limits of ±100000 and
				' the TableTable simulator.
				If EOF(1) = True Then
					BasePointX = "0.000000"
					BasePointY = "0.000000"
					BasePointZ = "0.000000"
					FirstRotaryMin = "-100000.000000"
					FirstRotaryMax = "100000.000000"
					SecondRotaryMin = "-100000.000000"
					SecondRotaryMax = "100000.000000"
					MachineSimulator = "TableTable"
				Else
					'Check to see if NO SIMULATION has been added to the kin file
					Dummy = LineInput(1)
					' A line ending in "Name" or "Simulation" marks the layout where the simulator
					' name comes next, with no base point lines.
					If Microsoft.VisualBasic.Right(Dummy, 4) = "Name" Or Microsoft.VisualBasic.Right(Dummy, 10) = "Simulation" Then
						' New style name
						N = Len(Dummy)
						Dim I As Integer
						For I = 1 To N
							
							' Each such loop keeps the text before the first space or "*". For
							' example, "TableHead *Machine Name" gives "TableHead". If neither
							' character is found, the field is left unchanged.
							If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
								MachineSimulator = Microsoft.VisualBasic.Left(Dummy, I - 1)
								Exit For
							End If
						Next I
						' In this layout the base point and limits are reset only at end of file,
						' and otherwise keep their earlier values.
						If EOF(1) = True Then
							BasePointX = "0.000000"
							BasePointY = "0.000000"
							BasePointZ = "0.000000"
							FirstRotaryMin = "-100000.000000"
							FirstRotaryMax = "100000.000000"
							SecondRotaryMin = "-100000.000000"
							SecondRotaryMax = "100000.000000"
						End If
					Else
						'Not a new kin file so KinFiles Exists
						N = Len(Dummy)
						Dim I As Integer
						For I = 1 To N
							If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
								BasePointX = Microsoft.VisualBasic.Left(Dummy, I - 1)
								Exit For
							End If
						Next I
						
						'Second Line find y
						Dummy = LineInput(1)
						N = Len(Dummy)
						For I = 1 To N
							If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
								BasePointY = Microsoft.VisualBasic.Left(Dummy, I - 1)
								Exit For
							End If
						Next I
						
						'Third line has z
						Dummy = LineInput(1)
						N = Len(Dummy)
						For I = 1 To N
							If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
								BasePointZ = Microsoft.VisualBasic.Left(Dummy, I - 1)
								Exit For
							End If
						Next I
						
						'Check to see if NO SIMULATION has been added to the kin file
						Dummy = LineInput(1)
						N = Len(Dummy)
						' The fourth value line holds either the simulator name, with the limits
						' then set to defaults, or the first rotary minimum, followed by three
						' more limit lines and the machine style.
						If Microsoft.VisualBasic.Right(Dummy, 4) = "Name" Or Microsoft.VisualBasic.Right(Dummy, 10) = "Simulation" Then
							'Eclipse/Pro Mill
							N = Len(Dummy)
							For I = 1 To N
								If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
									MachineSimulator = Microsoft.VisualBasic.Left(Dummy, I - 1)
									Exit For
								End If
							Next I
							FirstRotaryMin = "-100000.000000"
							FirstRotaryMax = "100000.000000"
							SecondRotaryMin = "-100000.000000"
							SecondRotaryMax = "100000.000000"
						Else
							'Fourth Line find First Rotary Min
							N = Len(Dummy)
							For I = 1 To N
								If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
									FirstRotaryMin = Microsoft.VisualBasic.Left(Dummy, I - 1)
									Exit For
								End If
							Next I
							
							'Fifth Line First Rotary Max
							Dummy = LineInput(1)
							N = Len(Dummy)
							For I = 1 To N
								If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
									FirstRotaryMax = Microsoft.VisualBasic.Left(Dummy, I - 1)
									Exit For
								End If
							Next I
							
							'Sixth Line SecondRotaryMin
							Dummy = LineInput(1)
							N = Len(Dummy)
							For I = 1 To N
								If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
									SecondRotaryMin = Microsoft.VisualBasic.Left(Dummy, I - 1)
									Exit For
								End If
							Next I
							
							'Seventh Line SecondRotaryMax
							Dummy = LineInput(1)
							N = Len(Dummy)
							For I = 1 To N
								If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
									SecondRotaryMax = Microsoft.VisualBasic.Left(Dummy, I - 1)
									Exit For
								End If
							Next I
							
							'8th line has the machine style
							Dummy = LineInput(1)
							N = Len(Dummy)
							For I = 1 To N
								If Mid(Dummy, I, 1) = " " Or Mid(Dummy, I, 1) = "*" Then
									MachineSimulator = Microsoft.VisualBasic.Left(Dummy, I - 1)
									Exit For
								End If
							Next I
						End If
					End If
					
				End If
				
				' File number 1 is used for every open in this method, so it must be closed before
				' the next FileOpen(1, ...).
				FileClose(1)
			End If
			Me.Cursor = System.Windows.Forms.Cursors.Default
			' Returning here keeps a loaded FADALM file from reaching the launch loop below.
			Exit Sub
		End If
		Dim MM As Integer
		For MM = 1 To 31
			
			' Only indices 1 to 31 of MillArray are checked, each as an exact match against "*"
			' plus the entry.
			If holder = ("*" & Module1.MillArray(MM)) Then
				HolderPath = Microsoft.VisualBasic.Left(Path, 2)
				On Error GoTo OpenFile_Error1
				' The postinfo file passes NO_TEMPLATE, the source path and the path's first two
				' characters (the drive, such as "C:") to the launched program.
				FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
				PrintLine(1, "NO_TEMPLATE")
				PrintLine(1, Path)
				PrintLine(1, HolderPath)
				FileClose(1)
				' Each entry maps to an executable of the same name, except HHM, which maps to
				' Heidenm.exe.
				If Module1.MillArray(MM) <> "HHM" Then
					MachHolder = My.Application.Info.DirectoryPath & "\" & Module1.MillArray(MM) & ".exe"
				Else
					MachHolder = My.Application.Info.DirectoryPath & "\Heidenm.exe"
				End If
				txtMachCode.Text = MachHolder
				' Style 1 starts the program with normal focus, and the End that follows stops
				' this application at once.
				Temp = Shell(System.IO.Path.GetFullPath(MachHolder), 1)
				End
			End If
		Next MM
		' A header that passed the prefix tests but matches no entry returns with nothing loaded.
		Exit Sub
OpenFile_Error: 
		'ERROR HANDLER
		Exit Sub
OpenFile_Error1: 
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		' Resume Next goes on after the failing statement, so processing continues after the
		' message.
		Resume Next
	End Sub
End Class
