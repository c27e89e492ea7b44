' Reads the text file named by PostName and turns selected parts of it into form state: InitCodes,
' GGcode, MMcode and ResetReg receive filtered copies of section bodies, while radio buttons and
' checkboxes are set from single key lines. Each pass opens the file on handle 1, reads from the
' top, and closes it before the next pass opens it again. All passes use the shared Section field
' as their line buffer. The Ignored_* routines and the Ignored*code routines fill lookup arrays of
' substrings that the filters compare against. CalcInitCodes and CalcGcodeMcode call their own
' fill routines first, so the arrays are ready before any line is tested.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Builds InitCodes from the body of the first CALC_INIT_CODES section, leaving out lines that
	''' hold an ignored key. Then it sets the turret count and each option control from its key
	''' line, reopening the file once per setting.
	''' </summary>
	Sub CalcInitCodes()
		
		Dim J As Integer
		Dim Temp As Integer
		Dim Ignored As Short
		Temp = 0
		Ignored = 0
		' IgnoredClc slots 1 to 21 must be filled before the filter loop below reads them.
		Ignored_Calc_Sections()

		InitCodes = ""
		Ignored = 0
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Ignored = 0
			Section = LineInput(1)
			' Only the first matching header is used, because the Exit Do after the inner loop
			' ends the outer scan.
			If Section = ":SECTION=CALC_INIT_CODES" Then
				Do While Not EOF(1)
					Section = LineInput(1)
					' The body ends at a lone "*" or at a line starting ":S", "**" or "* ". The
					' terminating line itself is not added.
					If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
						Exit Do
					Else
						' A line is dropped as soon as any slot is found inside it. For example,
						' "SEQ_INCREMENT=10" already matches slot 1 ("SEQ"), so any line
						' containing SEQ anywhere is excluded. Slots 15 to 21 are exactly the keys
						' read by the scans further down, so InitCodes never repeats them.
						For Temp = 1 To 21
							If InStr(1, Section, (IgnoredClc(Temp))) > 0 Then
								Ignored = 1
								Exit For
							End If
						Next Temp
						If Ignored = 0 Then
							InitCodes = InitCodes & Section & vbCrLf
						End If
						Ignored = 0
					End If
				Loop
				Exit Do
			End If
		Loop
		FileClose(1)

		' These are the defaults if no usable TOTAL_NUMBER_OF_TURRETS line exists. In that case
		' the axis radio buttons are left as they were.
		ThreeLibraryFiles = 0
		TotalNumberOfTurrets = 1
		FileOpen(1, PostName, OpenMode.Input)
		chkFilePerTurret.Enabled = False
		chkSeqPerTurret.Enabled = False
		Do While Not EOF(1)
			Section = LineInput(1)

			' The key match ignores case, and the value is judged only by the last character. For
			' example, "TOTAL_NUMBER_OF_TURRETS=3" gives 3 turrets and selects opt6Axis. A key
			' line ending in any other character is passed over and the scan continues.
			J = InStr(1, Section, "TOTAL_NUMBER_OF_TURRETS", CompareMethod.Text)
			If J > 0 And Microsoft.VisualBasic.Right(Section, 1) = "1" Then
				TotalNumberOfTurrets = 1
				ThreeLibraryFiles = 0
				opt2Axis.Checked = True
				chkFilePerTurret.Enabled = False
				chkSeqPerTurret.Enabled = False
				Exit Do
			ElseIf J > 0 And Microsoft.VisualBasic.Right(Section, 1) = "2" Then
				TotalNumberOfTurrets = 2
				ThreeLibraryFiles = 1
				opt4Axis.Checked = True
				chkFilePerTurret.Enabled = True
				chkSeqPerTurret.Enabled = True
				Exit Do
			ElseIf J > 0 And Microsoft.VisualBasic.Right(Section, 1) = "3" Then
				TotalNumberOfTurrets = 3
				ThreeLibraryFiles = 1
				opt6Axis.Checked = True
				chkFilePerTurret.Enabled = True
				chkSeqPerTurret.Enabled = True
				Exit Do
			ElseIf J > 0 And Microsoft.VisualBasic.Right(Section, 1) = "4" Then
				TotalNumberOfTurrets = 4
				ThreeLibraryFiles = 1
				opt8Axis.Checked = True
				chkFilePerTurret.Enabled = True
				chkSeqPerTurret.Enabled = True
				Exit Do
			End If
		Loop
		FileClose(1)

		' Option Strict Off lets the Integer count be compared with these strings. The sign
		' sections are read only for counts 2 to 4.
		If TotalNumberOfTurrets = "2" Or TotalNumberOfTurrets = "3" Or TotalNumberOfTurrets = "4" Then
			chkSignX.Checked = False
			chkSignI.Checked = False
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = ":SECTION=CALC_4AXIS_REAR_TURRET_SIGN" Then
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)

					' A case-insensitive "-1" anywhere in the line, such as "SX=-1", checks the
					' box. Otherwise the box stays cleared from above.
					J = InStr(1, Section, "-1", CompareMethod.Text)
					If J > 0 Then chkSignX.Checked = True

					Section = LineInput(1)
					J = InStr(1, Section, "-1", CompareMethod.Text)
					If J > 0 Then chkSignI.Checked = True

					Exit Do
				End If
			Loop
			FileClose(1)

			chkSignXFront.Checked = False
			chkSignIFront.Checked = False
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = ":SECTION=CALC_4AXIS_FRONT_TURRET_SIGN" Then
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)
					Section = LineInput(1)

					J = InStr(1, Section, "-1", CompareMethod.Text)
					If J > 0 Then chkSignXFront.Checked = True

					Section = LineInput(1)
					J = InStr(1, Section, "-1", CompareMethod.Text)
					If J > 0 Then chkSignIFront.Checked = True
					Exit Do
				End If
			Loop
			FileClose(1)
		End If

		' Each option below follows the same pattern: clear the box, rescan the whole file, and
		' check it only when the first line that both contains the key and ends in the expected
		' value is found.
		chkOperMaxRPMModal.Checked = False
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			' For example, "S_RPM_CAP_MODAL=1" checks the box, while a line ending in "0" leaves
			' it cleared.
			J = InStr(1, Section, "S_RPM_CAP_MODAL", CompareMethod.Text)
			If J > 0 And Microsoft.VisualBasic.Right(Section, 1) = "1" Then
				chkOperMaxRPMModal.Checked = True
				Exit Do
			End If
		Loop
		FileClose(1)

		chkForceMaxRPMPerToolChange.Checked = False
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			J = InStr(1, Section, "FORCE_RPM_MAX_EACH_TOOL", CompareMethod.Text)
			If J > 0 And Microsoft.VisualBasic.Right(Section, 1) = "1" Then
				chkForceMaxRPMPerToolChange.Checked = True
				Exit Do
			End If
		Loop
		FileClose(1)

		chkFilePerTurret.Checked = False
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			J = InStr(1, Section, "NOT_USING_MULTIPLE_FILES", CompareMethod.Text)
			' The box is checked when the line ends in "NO", as in "NOT_USING_MULTIPLE_FILES=NO".
			If J > 0 And Microsoft.VisualBasic.Right(Section, 2) = "NO" Then
				chkFilePerTurret.Checked = True 
				Exit Do
			End If
		Loop
		FileClose(1)

		chkSeqPerTurret.Checked = False
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			J = InStr(1, Section, "SEQ_NUMBERS_PER_TURRET", CompareMethod.Text)
			' Only a trailing "YES" counts; for example, "=YES " with a trailing space would not
			' match.
			If J > 0 And Microsoft.VisualBasic.Right(Section, 3) = "YES" Then
				chkSeqPerTurret.Checked = True
				Exit Do
			End If
		Loop
		FileClose(1)

		chkWorkCoordinate.Checked = False
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			J = InStr(1, Section, "WORK_COORDINATE_SUPPORT", CompareMethod.Text)
			If J > 0 And Microsoft.VisualBasic.Right(Section, 3) = "YES" Then
				chkWorkCoordinate.Checked = True
				Exit Do
			End If
		Loop
		FileClose(1)

		chkWorkSubCoordinates.Checked = False
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			J = InStr(1, Section, "WORK_AND_SUB_SUPPORT", CompareMethod.Text)
			If J > 0 And Microsoft.VisualBasic.Right(Section, 3) = "YES" Then
				chkWorkSubCoordinates.Checked = True
				Exit Do
			End If
		Loop
		FileClose(1)
	End Sub
	Sub Ignored_Calc_Sections()
		IgnoredClc(1) = "SEQ"
		IgnoredClc(2) = "SEQ_INCREMENT"
		IgnoredClc(3) = "MAX_SEQUENCE"
		IgnoredClc(4) = "RAD_OR_DIAM"
		IgnoredClc(5) = "AIC"
		IgnoredClc(6) = "SX="
		IgnoredClc(7) = "SI="
		IgnoredClc(8) = "CURRENT_MODE"
		IgnoredClc(9) = "SEQ_CONFIG"
		IgnoredClc(10) = "NO_SMALL_ARC"
		IgnoredClc(11) = "ARC_ROUNDING_POINT"
		IgnoredClc(12) = "ZGAUGE"
		IgnoredClc(13) = "XGAUGE"
		IgnoredClc(14) = "DOING_MACROS"
		IgnoredClc(15) = "S_RPM_CAP_MODAL"
		IgnoredClc(16) = "FORCE_RPM_MAX_EACH_TOOL"
		IgnoredClc(17) = "NOT_USING_MULTIPLE_FILES"
		IgnoredClc(18) = "SEQ_NUMBERS_PER_TURRET"
		IgnoredClc(19) = "WORK_COORDINATE_SUPPORT"
		IgnoredClc(20) = "WORK_AND_SUB_SUPPORT"
		IgnoredClc(21) = "TOTAL_NUMBER_OF_TURRETS"
	End Sub
	''' <summary>
	''' Fills GGcode and MMcode from the CALC_INIT_GCODES and CALC_INIT_MCODES sections. It keeps
	''' only ":C:" lines that contain none of the ignored codes.
	''' </summary>
	Sub CalcGcodeMcode()
		Dim J As Integer
		Dim Ignored As Short
		IgnoredGcode()
		IgnoredMcode()

		Ignored = 0
		GGcode = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":SECTION=CALC_INIT_GCODES" Then
				Do While Not EOF(1)
					Section = LineInput(1)
					' Only a line starting ":S" ends these sections. Lines that do not start with
					' ":C:" are skipped silently.
					If Microsoft.VisualBasic.Left(Section, 2) = ":S" Then
						Exit Do
					ElseIf Microsoft.VisualBasic.Left(Section, 3) = ":C:" Then
						' Ignored ends as 1 only if all 32 entries are absent from the line. The
						' first entry found sets it to 0 and stops the loop, so that line is not
						' kept.
						For J = 1 To 32
							If InStr(1, Section, (IgnoredGGcode(J))) = 0 Then
								Ignored = 1
							Else
								Ignored = 0
								Exit For
							End If
						Next J
						If Ignored = 1 Then
							GGcode = GGcode & Section & vbCrLf
							Ignored = 0
						End If
					End If
				Loop
				Exit Do
			End If
		Loop
		FileClose(1)

		Ignored = 0
		MMcode = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":SECTION=CALC_INIT_MCODES" Then
				Do While Not EOF(1)
					Section = LineInput(1)
					If Microsoft.VisualBasic.Left(Section, 2) = ":S" Then
						Exit Do
					ElseIf Microsoft.VisualBasic.Left(Section, 3) = ":C:" Then
						' Same test as above against the 19 M-code entries.
						For J = 1 To 19
							If InStr(1, Section, (IgnoredMMcode(J))) = 0 Then
								Ignored = 1
							Else
								Ignored = 0
								Exit For
							End If
						Next J
						If Ignored = 1 Then
							MMcode = MMcode & Section & vbCrLf
							Ignored = 0
						End If
					End If
				Loop
				Exit Do
			End If
		Loop
		FileClose(1)
	End Sub
	''' <summary>
	''' Copies the CALC_RESET_REGISTERS section into ResetReg, prefixed by a "*" line and the header
	''' itself. The outer loop does not stop after a match, so a later header with the same name
	''' restarts ResetReg from that point.
	''' </summary>
	Sub CalcResetReg()
		ResetReg = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":SECTION=CALC_RESET_REGISTERS" Then
				ResetReg = "*" & vbCrLf
				ResetReg = ResetReg & Section & vbCrLf
				Do While Not EOF(1)
					Section = LineInput(1)
					' Besides the terminators used for init codes, a line starting "*-" also ends
					' this section.
					If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
						Exit Do
					Else
						ResetReg = ResetReg & Section & vbCrLf
					End If
				Loop
			End If
		Loop
		FileClose(1)
	End Sub
	''' <summary>
	''' Fills slots 0 to 28 with complete ":OPERLIST=" header lines. This array is zero-based,
	''' unlike IgnoredClc, which starts at 1.
	''' </summary>
	Sub Ignored_Oper_Questions()
		IgnoredOperQuestions(0) = ":OPERLIST=abs inc"
		IgnoredOperQuestions(1) = ":OPERLIST=coolant"
		IgnoredOperQuestions(2) = ":OPERLIST=machine compensation"
		IgnoredOperQuestions(3) = ":OPERLIST=spindle range"
		IgnoredOperQuestions(4) = ":OPERLIST=direct rpm"
		IgnoredOperQuestions(5) = ":OPERLIST=tool offset"
		IgnoredOperQuestions(6) = ":OPERLIST=tool tip center"
		IgnoredOperQuestions(7) = ":OPERLIST=turret rotation"
		IgnoredOperQuestions(8) = ":OPERLIST=chuck pressure"
		IgnoredOperQuestions(9) = ":OPERLIST=tapping cycle"
		IgnoredOperQuestions(10) = ":OPERLIST=parts catcher"
		IgnoredOperQuestions(11) = ":OPERLIST=machine path type"
		IgnoredOperQuestions(12) = ":OPERLIST=work coord"
		IgnoredOperQuestions(13) = ":OPERLIST=sub work coord"
		IgnoredOperQuestions(14) = ":OPERLIST=z tool change"
		IgnoredOperQuestions(15) = ":OPERLIST=x tool change"
		IgnoredOperQuestions(16) = ":OPERLIST=z gauge length"
		IgnoredOperQuestions(17) = ":OPERLIST=x gauge length"
		IgnoredOperQuestions(18) = ":OPERLIST=bar x rapid"
		IgnoredOperQuestions(19) = ":OPERLIST=bar x depth"
		IgnoredOperQuestions(20) = ":OPERLIST=bar z rapid"
		IgnoredOperQuestions(21) = ":OPERLIST=bar z depth"
		IgnoredOperQuestions(22) = ":OPERLIST=bar z pullout"
		IgnoredOperQuestions(23) = ":OPERLIST=bar feed"
		IgnoredOperQuestions(24) = ":OPERLIST=bar tool"
		IgnoredOperQuestions(25) = ":OPERLIST=bar dwell"
		IgnoredOperQuestions(26) = ":OPERLIST=bar type"
		IgnoredOperQuestions(27) = ":OPERLIST=tail stock"
		IgnoredOperQuestions(28) = ":OPERLIST=spindle code"
	End Sub
	''' <summary>
	''' Fills slots 0 and 1 with ":ATTRLIST=" header lines.
	''' </summary>
	Sub Ignored_Attachable()
		IgnoredAttach(0) = ":ATTRLIST=program stop"
		IgnoredAttach(1) = ":ATTRLIST=optional stop"
	End Sub
	''' <summary>
	''' Fills slots 0 to 26 with ":ATTRLIST=" header lines covering setup text fields and preset
	''' entries.
	''' </summary>
	Sub Ignored_Setup()
		IgnoredSetup(0) = ":ATTRLIST=program number"
		IgnoredSetup(1) = ":ATTRLIST=program id"
		IgnoredSetup(2) = ":ATTRLIST=material"
		IgnoredSetup(3) = ":ATTRLIST=chord length"
		IgnoredSetup(4) = ":ATTRLIST=part number"
		IgnoredSetup(5) = ":ATTRLIST=job name"
		IgnoredSetup(6) = ":ATTRLIST=company name"
		IgnoredSetup(7) = ":ATTRLIST=programmer"
		IgnoredSetup(8) = ":ATTRLIST=operation description"
		IgnoredSetup(9) = ":ATTRLIST=date"
		IgnoredSetup(10) = ":ATTRLIST=z preset"
		IgnoredSetup(11) = ":ATTRLIST=x preset"
		IgnoredSetup(12) = ":ATTRLIST=w preset"
		IgnoredSetup(13) = ":ATTRLIST=u preset"
		IgnoredSetup(14) = ":ATTRLIST=maximum rpm"
		IgnoredSetup(15) = ":ATTRLIST=sub z preset"
		IgnoredSetup(16) = ":ATTRLIST=sub x preset"
		IgnoredSetup(17) = ":ATTRLIST=sub w preset"
		IgnoredSetup(18) = ":ATTRLIST=sub u preset"
		IgnoredSetup(19) = ":ATTRLIST=rear2 z preset"
		IgnoredSetup(20) = ":ATTRLIST=rear2 x preset"
		IgnoredSetup(21) = ":ATTRLIST=rear2 sub z preset"
		IgnoredSetup(22) = ":ATTRLIST=rear2 sub x preset"
		IgnoredSetup(23) = ":ATTRLIST=front2 w preset"
		IgnoredSetup(24) = ":ATTRLIST=front2 u preset"
		IgnoredSetup(25) = ":ATTRLIST=front2 sub w preset"
		IgnoredSetup(26) = ":ATTRLIST=front2 sub u preset"
	End Sub

End Class
