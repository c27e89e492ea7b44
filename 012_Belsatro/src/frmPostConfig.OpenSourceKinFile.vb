' Loads a post source, either already named in PostName or picked by the user, and acts on its
' first line. A "*BELSATRO" source is built into this form by a fixed run of section and code
' routines that ends in OpenKINFile. A first line naming a mill or lathe entry instead writes a
' postinfo file, starts that entry's executable and ends the program. OpenKINFile reads the .kin
' file beside the source into shared fields such as AxisType, SpindleDir and MachineSimulator,
' then copies them into the multiaxis controls, or fills those controls with defaults when no such
' file exists. Only file number 1 is used, so each file is closed before the next is opened.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	Sub OpenSource()
		Dim I As Integer
		Dim TempPath As String
		Dim ToolAxesName As String
		Dim BadAnswer As Integer
		Dim Line1 As String

		' A PostName already set skips the dialog, and the dialog stores its choice in PostName,
		' so the rest of the method works from PostName alone.
		If PostName <> "" Then GoTo OpenPost

OpenDialog:
		dlgOpenOpen.Filter = "Source Files (*.SRC)|*.SRC"
		dlgOpenOpen.InitialDirectory = My.Application.Info.DirectoryPath
		' A cancelled dialog ends here; a source that cannot be opened shows Msg1.
		On Error GoTo Open_Handler
		dlgOpenOpen.FileName = ""
		If dlgOpenOpen.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		' Forward slashes become backslashes, so Path, PostName and the .kin name derived from
		' them all use one separator.
		dlgOpenOpen.FileName = Replace(dlgOpenOpen.FileName, "/", "\")
		Path = dlgOpenOpen.FileName

		PostName = Path

OpenPost:
		FileOpen(1, PostName, OpenMode.Input)

		' From here a failed read shows Msg1 and resumes at the next statement, so the file is
		' still closed. An error raised again by OpenKINFile also lands here and resumes after
		' that call, which restores the cursor.
		On Error GoTo Err_Handler
		Line1 = LineInput(1)
		FileClose(1)

		' Sources for an external template skip CheckSource. Otherwise a BadPath of 3 ends the
		' load and 2 sends the user back to the dialog.
		If Template <> "EXTERNAL_TEMPLATE" Then
			Path = PostName
			CheckSource()
			If BadPath = 3 Then Exit Sub
			If BadPath = 2 Then GoTo OpenDialog
		End If

		' Only the first 15 characters are compared, so any line starting this way is refused with
		' Msg2 and the dialog opens again. "*BELSATRO" must match the whole line.
		If Microsoft.VisualBasic.Left(Line1, 15) = "*     Universal" Then
			MsgBox(Msg2, MsgBoxStyle.OkOnly, Msg12)
			GoTo OpenDialog
		ElseIf Line1 = "*BELSATRO" Then

			' Set the wait cursor

			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

			' Set the caption of the dialog
			Me.Text = PostName
			Module1.Control = PostName
			OldSource = PostName

			' Compute the Init Code from the current selections in the 'Zenronex / Mitsu / Tsugami Options' dialog box
			CalcInitCode_Section()
			InsertHeader()
			InsertLathe()
			InsertMill()
			InsertDrill()
			InsertLatheSections()
			InsertMillSections()
			CalcResetReg()


			CalcGcodeMcode()

			' The .kin name comes from PostName, which is already set above.
			OpenKINFile()

			Me.Cursor = System.Windows.Forms.Cursors.Default
		Else

			' The first line is matched against "*" plus MillArray entries 1 to 31, then
			' LatheArray entries 1 and 2. A line matching none of them falls through to
			' Cancel_Handler, and the method ends without a message.
			For I = 1 To 31
				If Line1 = "*" & MillArray(I) Then
					' The first two characters of Path become the third line of postinfo, after
					' "NO_TEMPLATE" and the path itself.
					ToolAxesName = Microsoft.VisualBasic.Left(Path, 2)
					On Error GoTo Post_Handler
					FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
					PrintLine(1, "NO_TEMPLATE")
					PrintLine(1, Path)
					PrintLine(1, ToolAxesName)
					FileClose(1)

					' The entry "HHM" launches Heidenm.exe; every other mill entry launches an
					' executable named after the entry, in the application folder.
					If MillArray(I) = "HHM" Then
						TempPath = My.Application.Info.DirectoryPath & "\Heidenm.exe"
					Else
						TempPath = My.Application.Info.DirectoryPath & "\" & MillArray(I) & ".exe"
					End If
					txtMachCode.Text = TempPath
					' After Shell starts the executable, End stops this whole program, so postinfo
					' is the only data handed over.
					BadAnswer = Shell(System.IO.Path.GetFullPath(TempPath), 1)
					End
				End If
			Next I

			For I = 1 To 2
				If Line1 = "*" & LatheArray(I) Then
					ToolAxesName = Microsoft.VisualBasic.Left(Path, 2)
					On Error GoTo Post_Handler
					FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Output)
					PrintLine(1, "NO_TEMPLATE")
					PrintLine(1, Path)
					PrintLine(1, ToolAxesName)
					FileClose(1)
					TempPath = My.Application.Info.DirectoryPath & "\" & LatheArray(I) & ".exe"
					txtMachCode.Text = TempPath
					BadAnswer = Shell(System.IO.Path.GetFullPath(TempPath), 1)
					End
				End If
			Next I

		End If

Cancel_Handler:
		Exit Sub

Err_Handler:
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next

Post_Handler:
		' File 1 may still be open from the postinfo write, so it is closed before the message.
		FileClose(1)
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Exit Sub

Open_Handler:
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Exit Sub
	End Sub

	''' <summary>
	''' All multiaxis controls start disabled and unchecked, and are enabled again only when a .kin
	''' file is found.
	''' </summary>
	Sub OpenKINFile()
		Dim I As Integer
		Dim Temp1 As String
		Dim Temp2 As String

		lblMultiaxis.Enabled = False
		frm5AxisType.Enabled = False
		fraCoord.Enabled = False
		fraRotaryAxisDirection.Enabled = False
		fraBasePoints.Enabled = False
		fraMachineLimits.Enabled = False
		lblMachSim.Enabled = False
		cboMachSim.Enabled = False
		chkMultiaxis.Checked = False

		KinPathLength = CShort(Len(PostName))
		' The last three characters of PostName are replaced by "kin", so "C:\Posts\MILL.SRC"
		' becomes "C:\Posts\MILL.kin".
		KinPath = Microsoft.VisualBasic.Left(PostName, KinPathLength - 3)
		KinPath = KinPath & "kin"

		' Dir returns an empty string when the file is absent, which selects the default branch
		' below.
		KinPathFound = Dir(KinPath)
		If KinPathFound <> "" Then
			chkMultiaxis.Checked = True
			lblMultiaxis.Enabled = True
			frm5AxisType.Enabled = True
			fraCoord.Enabled = True
			fraRotaryAxisDirection.Enabled = True
			fraBasePoints.Enabled = True
			fraMachineLimits.Enabled = True
			lblMachSim.Enabled = True
			cboMachSim.Enabled = True
			FirstLoad = 1
			KinFile = 1

			On Error GoTo Kin_Handler
			FileOpen(1, KinPath, OpenMode.Input)


			' Eleven lines are read in fixed order: axis type, coordinate type, then X, Y and Z
			' for the spindle, first rotary and second rotary directions. A shorter file makes
			' LineInput fail and goes to Kin_Handler.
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
			'END OF INPUT FILE HANDLEING FOR OLDER KIN FILES
			If EOF(1) Then
				BasePointX = "0.000000"
				BasePointY = "0.000000"
				BasePointZ = "0.000000"

				FirstRotaryMin = "-100000.000000"
				FirstRotaryMax = "100000.000000"
				SecondRotaryMin = "-100000.000000"
				SecondRotaryMax = "100000.000000"
				MachineSimulator = "TableTable"

			Else
				Temp2 = LineInput(1)

				' A twelfth line ending in "Name" or "Simulation" holds only the simulator name.
				' Any other twelfth line is BasePointX, and base points, limits and name follow in
				' turn.
				If Microsoft.VisualBasic.Right(Temp2, 4) = "Name" Or Microsoft.VisualBasic.Right(Temp2, 10) = "Simulation" Then
					'MACHINE SIMULATOR NAME IS THE LAST ITEM TO GET PARSED OUT SO PARSE HERE
					I = Len(Temp2)

					For BasePointX_step As Integer = 1 To I
						' Each value is the text before the first space or asterisk, so "0.000000
						' * Base X" gives "0.000000". A line with neither leaves the variable
						' holding its earlier value.
						Temp1 = Mid(Temp2, BasePointX_step, 1)
						If Temp1 = " " Or Temp1 = "*" Then
							MachineSimulator = Microsoft.VisualBasic.Left(Temp2, BasePointX_step - 1)
							GoTo label2
						End If
					Next

label2:
					'CHECK FOR END OF KIN FILE
					If EOF(1) Then
						BasePointX = "0.000000"
						BasePointY = "0.000000"
						BasePointZ = "0.000000"

						FirstRotaryMin = "-100000.000000"
						FirstRotaryMax = "100000.000000"
						SecondRotaryMin = "-100000.000000"
						SecondRotaryMax = "100000.000000"

					End If
				Else
					'NO MACHINE SIMULATION NAME 
					I = Len(Temp2)

					For BasePointX_step As Integer = 1 To I
						Temp1 = Mid(Temp2, BasePointX_step, 1)
						If Temp1 = " " Or Temp1 = "*" Then
							BasePointX = Microsoft.VisualBasic.Left(Temp2, BasePointX_step - 1)
							GoTo label3_1
						End If
					Next
label3_1:

					Temp2 = LineInput(1)
					I = Len(Temp2)

					For BasePointY_step As Integer = 1 To I
						Temp1 = Mid(Temp2, BasePointY_step, 1)
						If Temp1 = " " Or Temp1 = "*" Then
							BasePointY = Microsoft.VisualBasic.Left(Temp2, BasePointY_step - 1)
							GoTo label3_2
						End If
					Next
label3_2:

					Temp2 = LineInput(1)
					I = Len(Temp2)

					For BasePointZ_step As Integer = 1 To I
						Temp1 = Mid(Temp2, BasePointZ_step, 1)
						If Temp1 = " " Or Temp1 = "*" Then
							BasePointZ = Microsoft.VisualBasic.Left(Temp2, BasePointZ_step - 1)
							GoTo label3_3
						End If
					Next
label3_3:

					Temp2 = LineInput(1)
					I = Len(Temp2)

					' A name line right after the base points means the file has no rotary limits,
					' so they default to plus and minus 100000.
					If Microsoft.VisualBasic.Right(Temp2, 4) = "Name" Or Microsoft.VisualBasic.Right(Temp2, 10) = "Simulation" Then

						I = Len(Temp2)

						For BasePointX_step As Integer = 1 To I
							Temp1 = Mid(Temp2, BasePointX_step, 1)
							If Temp1 = " " Or Temp1 = "*" Then
								MachineSimulator = Microsoft.VisualBasic.Left(Temp2, BasePointX_step - 1)
								GoTo label3_4
							End If
						Next
label3_4:

						' NO TABLE LIMITS LISTED
						FirstRotaryMin = "-100000.000000"
						FirstRotaryMax = "100000.000000"
						SecondRotaryMin = "-100000.000000"
						SecondRotaryMax = "100000.000000"

					Else

						I = Len(Temp2)

						For FirstRotaryMin_step As Integer = 1 To I
							Temp1 = Mid(Temp2, FirstRotaryMin_step, 1)
							If Temp1 = " " Or Temp1 = "*" Then
								FirstRotaryMin = Microsoft.VisualBasic.Left(Temp2, FirstRotaryMin_step - 1)
								GoTo Label3_5
							End If
						Next

Label3_5:

						' First maximum, second minimum, second maximum and finally the simulator
						' name follow on one line each.
						Temp2 = LineInput(1)
						I = Len(Temp2)

						For FirstRotaryMax_step As Integer = 1 To I
							Temp1 = Mid(Temp2, FirstRotaryMax_step, 1)
							If Temp1 = " " Or Temp1 = "*" Then
								FirstRotaryMax = Microsoft.VisualBasic.Left(Temp2, FirstRotaryMax_step - 1)
								GoTo Label3_6
							End If
						Next

Label3_6:
						Temp2 = LineInput(1)
						I = Len(Temp2)

						For SecondRotaryMin_Step As Integer = 1 To I
							Temp1 = Mid(Temp2, SecondRotaryMin_Step, 1)
							If Temp1 = " " Or Temp1 = "*" Then
								SecondRotaryMin = Microsoft.VisualBasic.Left(Temp2, SecondRotaryMin_Step - 1)
								GoTo Label3_7
							End If
						Next

Label3_7:

						Temp2 = LineInput(1)
						I = Len(Temp2)

						For SecondRotaryMax_Step As Integer = 1 To I
							Temp1 = Mid(Temp2, SecondRotaryMax_Step, 1)
							If Temp1 = " " Or Temp1 = "*" Then
								SecondRotaryMax = Microsoft.VisualBasic.Left(Temp2, SecondRotaryMax_Step - 1)
								GoTo Label3_8
							End If
						Next

Label3_8:
						Temp2 = LineInput(1)
						I = Len(Temp2)
						For MACHINESIMULATOR_STEP As Integer = 1 To I
							Temp1 = Mid(Temp2, MACHINESIMULATOR_STEP, 1)
							If Temp1 = " " Or Temp1 = "*" Then
								MachineSimulator = Microsoft.VisualBasic.Left(Temp2, MACHINESIMULATOR_STEP - 1)
								GoTo Label3_9
							End If
						Next
Label3_9:

					End If
				End If
			End If
			FileClose(1)

			_optFiveAxisType_1.Checked = False
			_optFiveAxisType_2.Checked = False
			_optFiveAxisType_3.Checked = False
			_optFiveAxisType_4.Checked = False
			_optFiveAxisType_5.Checked = False
			_optFiveAxisType_6.Checked = False
			' The first character of AxisType, "0" to "5", checks one of six option buttons; any
			' other character leaves all six unchecked.
			I = Len(AxisType)
			Temp1 = Microsoft.VisualBasic.Left(AxisType, 1)
			If Temp1 = "0" Then _optFiveAxisType_1.Checked = True
			If Temp1 = "1" Then _optFiveAxisType_2.Checked = True
			If Temp1 = "2" Then _optFiveAxisType_3.Checked = True
			If Temp1 = "3" Then _optFiveAxisType_4.Checked = True
			If Temp1 = "4" Then _optFiveAxisType_5.Checked = True
			If Temp1 = "5" Then _optFiveAxisType_6.Checked = True

			_optCoord_1.Checked = False
			_optCoord_2.Checked = False
			I = Len(CoordType)
			' The same rule applies here: "0" or "1" at the start of CoordType checks one of two
			' buttons.
			Temp1 = Microsoft.VisualBasic.Left(CoordType, 1)
			If Temp1 = "0" Then _optCoord_1.Checked = True
			If Temp1 = "1" Then _optCoord_2.Checked = True


			' Each direction is cut to its first eight characters, or nine when it starts with a
			' minus sign, so "1.000000 * X" shows as "1.000000" and "-1.000000" keeps all digits.
			Temp1 = DirText(SpindleDir(1))
			txtXSpindleDirection.Text = Temp1
			Temp1 = DirText(SpindleDir(2))
			txtYSpindleDirection.Text = Temp1
			Temp1 = DirText(SpindleDir(3))
			txtZSpindleDirection.Text = Temp1


			Temp1 = DirText(FirstRotaryDir(1))
			txtXFirstRotaryDirection.Text = Temp1
			Temp1 = DirText(FirstRotaryDir(2))
			txtYFirstRotaryDirection.Text = Temp1
			Temp1 = DirText(FirstRotaryDir(3))
			txtZFirstRotaryDirection.Text = Temp1

			Temp1 = DirText(SecondRotaryDir(1))
			txtXSecondRotaryDirection.Text = Temp1
			Temp1 = DirText(SecondRotaryDir(2))
			txtYSecondRotaryDirection.Text = Temp1

			Temp1 = DirText(SecondRotaryDir(3))
			txtZSecondRotaryDirection.Text = Temp1


			txtBasePointX.Text = BasePointX
			txtBasePointY.Text = BasePointY
			txtBasePointZ.Text = BasePointZ

			txtFirstMin.Text = FirstRotaryMin
			txtFirstMax.Text = FirstRotaryMax
			txtSecondMin.Text = SecondRotaryMin
			txtSecondMax.Text = SecondRotaryMax


			' The combo box holds only the simulator name read or defaulted above, and that name
			' is selected.
			cboMachSim.Items.Clear()
			cboMachSim.Items.Add(MachineSimulator)
			cboMachSim.SelectedItem = MachineSimulator

		Else
			_optFiveAxisType_1.Checked = True
			' With no .kin file, the axis and coordinate types are stored as descriptive lines
			' whose first character is the code, the same form a .kin line takes.
			AxisType = "0 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
			_optCoord_1.Checked = True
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

			' These defaults are plus and minus 10000, while a .kin file without limits gets plus
			' and minus 100000.
			txtFirstMin.Text = "-10000.000000"
			txtFirstMax.Text = "10000.000000"
			txtSecondMin.Text = "-10000.000000"
			txtSecondMax.Text = "10000.000000"
			cboMachSim.Items.Clear()
			' Here the name is added to the list but not selected.
			MachineSimulator = "TableTable"
			cboMachSim.Items.Add(MachineSimulator)
		End If
		Exit Sub

Kin_Handler:
		FileClose(1)
		' The file is closed and the same error number is raised again, so OpenSource's
		' Err_Handler shows Msg1.
		Err.Raise(Err.Number)
	End Sub

	''' <summary>
	''' The cut counts characters only, so a value shorter than eight or nine characters is returned
	''' whole.
	''' </summary>
	Private Function DirText(ByVal Value As String) As String
		If Microsoft.VisualBasic.Left(Value, 1) = "-" Then Return Microsoft.VisualBasic.Left(Value, 9)
		Return Microsoft.VisualBasic.Left(Value, 8)
	End Function
End Class
