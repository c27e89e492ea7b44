' Fills the post configuration form from the post file named by PostName, and builds text blocks
' (Library, AttachQuestion, SetupQuestion, ToolFile) in shared fields for later use. The calls at
' the start run before any lookup into PostActual, IgnoredAttach or IgnoredSetup. Each setting is
' found by opening file number 1, scanning from the top until the first matching line, then
' closing it again. When no line matches, a control keeps the default set just before its scan.
' The attachable and setup blocks are parsed into question lists, leaving out prompts found in the
' ignore arrays.
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Public Sub InsertHeader()
		' Any runtime error shows Msg1 and then resumes at the statement after the one that
		' failed, so one bad section does not stop the later sections from loading.
		On Error GoTo PROC_ERR
		
		LoadPostActual()
		LoadSectionActual()
		Ignored_Sections()
		Ignored_Attachable()
		Ignored_Setup()
		
		' These words are stored in shared fields, and each test below builds the expected line by
		' appending one of them to a PostActual key, for example PostActual(4) & "TRUE".
		T = "TRUE"
		F = "FALSE"
		Y = "YES"
		N = "NO"
		NO181 = "NO181"
		NO360 = "NO360"
		COORD = "COORD"
		RADIAL = "RADIAL"
		CENTER = "CENTER"
		' StarSection is put in front of a file line in the macro-call test, so that line can be
		' compared against the key text.
		StarSection = "*"
		' Both question lists are only ever appended to below, so they are emptied first to avoid
		' carrying text over from an earlier call.
		AttachQuestion = ""
		SetupQuestion = ""

		Dim gg As Object
		Dim z1 As Short
		Dim zPostName As Short
		Dim z2 As Short
		Dim I As Object
		Dim J As Integer
		Dim AttrPending As Boolean
		
		Dim Right2 As String
		Dim Right3 As String
		Dim PostNameCopy As String
		
		' File number 1 is reused by every scan, so each FileClose(1) must run before the next
		' FileOpen(1) on the same number.
		FileOpen(1, PostName, OpenMode.Input)
		
		' Two-axis is the default; only an exact ":SYSTEM=LATHE" or ":SYSTEM=LATHE4AX" line
		' changes it, and the first such line ends the scan.
		opt2Axis.Checked = True
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":SYSTEM=LATHE" Then
				opt2Axis.Checked = True
				opt4Axis.Checked = False
				Exit Do
			ElseIf Section = ":SYSTEM=LATHE4AX" Then 
				opt2Axis.Checked = False
				opt4Axis.Checked = True
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		
		' Each boolean scan follows this pattern: set a default, then stop at the first line that
		' equals the key followed by TRUE or FALSE exactly; lines with the key and any other
		' suffix are skipped.
		chkNumFormat(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(4) & T Then
				chkNumFormat(1).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(4) & F Then 
				chkNumFormat(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkNumFormat(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(5) & T Then
				chkNumFormat(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(5) & F Then 
				chkNumFormat(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkNumFormat(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(6) & T Then
				chkNumFormat(3).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(6) & F Then 
				chkNumFormat(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		' The five quadrant options map as follows: TRUE to 1, NO181 to 2, NO360 to 3, FALSE to 4
		' and COORD to 5; option 1 stays selected when none is found.
		FileOpen(1, PostName, OpenMode.Input)
		optQuad(1).Checked = True
		optQuad(2).Checked = False
		optQuad(3).Checked = False
		optQuad(4).Checked = False
		optQuad(5).Checked = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(7) & T Then
				optQuad(1).Checked = True
				optQuad(2).Checked = False
				optQuad(3).Checked = False
				optQuad(4).Checked = False
				optQuad(5).Checked = False
				Exit Do
			ElseIf Section = PostActual(7) & NO181 Then 
				optQuad(1).Checked = False
				optQuad(2).Checked = True
				optQuad(3).Checked = False
				optQuad(4).Checked = False
				optQuad(5).Checked = False
				Exit Do
			ElseIf Section = PostActual(7) & NO360 Then 
				optQuad(1).Checked = False
				optQuad(2).Checked = False
				optQuad(3).Checked = True
				optQuad(4).Checked = False
				optQuad(5).Checked = False
				Exit Do
			ElseIf Section = PostActual(7) & F Then 
				optQuad(1).Checked = False
				optQuad(2).Checked = False
				optQuad(3).Checked = False
				optQuad(4).Checked = True
				optQuad(5).Checked = False
				Exit Do
			ElseIf Section = PostActual(7) & COORD Then 
				optQuad(1).Checked = False
				optQuad(2).Checked = False
				optQuad(3).Checked = False
				optQuad(4).Checked = False
				optQuad(5).Checked = True
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' Unlike the number-format boxes, this box defaults to checked, so only an explicit FALSE
		' line clears it.
		chkSpaces.CheckState = System.Windows.Forms.CheckState.Checked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(8) & T Then
				chkSpaces.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(8) & F Then 
				chkSpaces.CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' A CENTER suffix selects option 1 and RADIAL selects option 2; CENTER is also the
		' default.
		optArc(1).Checked = True
		optArc(2).Checked = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(9) & CENTER Then
				optArc(1).Checked = True
				optArc(2).Checked = False
				Exit Do
			ElseIf Section = PostActual(9) & RADIAL Then 
				optArc(1).Checked = False
				optArc(2).Checked = True
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' For the combo settings, any line that merely contains the key (even a commented one)
		' supplies the value. Only its last character is used, so a value written as 12 would
		' appear as 2. The defaults are 1, 3, 4 and 2.
		cboMetric(1).Text = 1
		Do While Not EOF(1)
			Section = LineInput(1)
			' InStr returns the match position, and any nonzero position counts as True here.
			If InStr(Section, PostActual(10)) Then
				cboMetric(1).Text = Microsoft.VisualBasic.Right(Section, 1)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		cboGlobal(1).Text = 3
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(11)) Then
				cboGlobal(1).Text = Microsoft.VisualBasic.Right(Section, 1)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		cboGlobal(2).Text = 4
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(12)) Then
				cboGlobal(2).Text = Microsoft.VisualBasic.Right(Section, 1)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		cboGlobal(3).Text = 2
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(13)) Then
				cboGlobal(3).Text = Microsoft.VisualBasic.Right(Section, 1)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' Both integer-format boxes default to checked and are cleared only by an exact
		' key-plus-FALSE line.
		chkIntFormat(1).CheckState = System.Windows.Forms.CheckState.Checked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(14) & T Then
				chkIntFormat(1).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(14) & F Then 
				chkIntFormat(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkIntFormat(2).CheckState = System.Windows.Forms.CheckState.Checked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(15) & T Then
				chkIntFormat(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(15) & F Then 
				chkIntFormat(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 
		Call FileClose(1)

		FileOpen(1, PostName, OpenMode.Input)
		chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(16) & T Then
				chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(16) & F Then 
				chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The digits are taken from a fixed position: characters 15 to 17 of the matching line, so
		' the key is expected to fill the first 14 characters. A line of 14 characters or fewer
		' gives an empty string, which the check after the loop replaces with 100.
		txtMaxLine.Text = "100"
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(20)) Then
				txtMaxLine.Text = Mid(Section, 15, 3)
				Exit Do
			End If
		Loop 
		If txtMaxLine.Text = "" Then
			txtMaxLine.Text = "100"
		End If
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		optMacroCall(1).Checked = False
		optMacroCall(2).Checked = True
		
		Do While Not EOF(1)
			Section = LineInput(1)
			' Only an exact key-plus-YES line selects option 1. The other branches, including a
			' line that equals the key plus YES or NO once a "*" is put in front of it, all select
			' option 2, which is also the default.
			If Section = PostActual(21) & Y Then
				optMacroCall(1).Checked = True
				optMacroCall(2).Checked = False
				Exit Do
			ElseIf Section = PostActual(21) & N Then 
				optMacroCall(1).Checked = False
				optMacroCall(2).Checked = True
				Exit Do
			ElseIf StarSection & Section = PostActual(21) & Y Then 
				optMacroCall(1).Checked = False
				optMacroCall(2).Checked = True
				Exit Do
			ElseIf StarSection & Section = PostActual(21) & N Then 
				optMacroCall(1).Checked = False
				optMacroCall(2).Checked = True
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' Header values are read from the sixth line after the key line, from character 14 to the
		' end of that line.
		txtMachineName.Text = "MORI SEIKI"
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(25) Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				' For example, a 20-character line gives CharCount 7, so Mid returns characters 14
				' to 20. A line shorter than 13 characters gives a negative length, which makes
				' Mid raise an error; the handler then resumes at Exit Do.
				CharCount = Len(Section) - 13
				txtMachineName.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		' An empty result, for example from a line of exactly 13 characters, falls back to the
		' built-in default name.
		If txtMachineName.Text = "" Then
			txtMachineName.Text = "MORI SEIKI"
		End If
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		txtController.Text = "ZENRONEX 6T"
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(26) Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtController.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		If txtController.Text = "" Then
			txtController.Text = "ZENRONEX 6T"
		End If
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		txtTraverse.Text = "250"
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(28) Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtTraverse.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		If txtTraverse.Text = "" Then
			txtTraverse.Text = "250"
		End If
		Call FileClose(1)
		
		' The library name comes from the first uncommented line containing PostActual(29). It is
		' placed in the folder of the post file itself.
		FileOpen(1, PostName, OpenMode.Input)
		Library = ""
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(29)) Then
				If Not (Microsoft.VisualBasic.Left(Section, 1) = "*") Then
					zPostName = Len(PostName)
					Right3 = PostName
					' This loop strips one character at a time until what remains ends in a
					' backslash. For "C:\P\A.PST" (10 characters), J=1 gives "C:\P\A.PS", and so
					' on, until J=5 gives "C:\P\", which stops the loop on the next pass. Without
					' any backslash, the loop ends with an empty string.
					For J = 1 To zPostName
						If Microsoft.VisualBasic.Right(Right3, 1) = "\" Then
							Exit For
						End If
						Right3 = Microsoft.VisualBasic.Left(Right3, zPostName - J)
					Next 
					z1 = Len(PostName)
					I = Len(Right3)
					I = z1 - I
					PostNameCopy = Right3
					z2 = Len(PostNameCopy) + 9
					CharCount = Len(Section)
					' The file name is taken after the last backslash or equals sign, whichever
					' comes later. For example, ":LIBRARY=D:\X\F.LIB" gives "F.LIB", which is then
					' written with the post file's folder in front of it.
					Right2 = Mid(Section, Math.Max(InStrRev(Section, "\"), InStrRev(Section, "=")) + 1)
					Library = "*-----------------------------------" & vbCrLf
					Library = Library & ":LIBRARY=" & PostNameCopy & Right2 & vbCrLf
					txtLibrary.Text = Right2
					Right3 = PostNameCopy & Right2
					Exit Do
				End If
			End If
		Loop 
		' When no library line was found, the fixed library name is used as the default.
		If Library = "" Then
			Library = "*-----------------------------------" & vbCrLf
			Library = Library & ":LIBRARY=ZENRONEX6T.LIB" & vbCrLf
			txtLibrary.Text = "ZENRONEX6T.LIB"
		End If
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The stop checkboxes are set only by a line that exactly equals the key; no value is
		' parsed from the line.
		chkProStop.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(30) Then
				chkProStop.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkOptStop.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(31) Then
				chkOptStop.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		' Attachable Questions
		FileOpen(1, PostName, OpenMode.Input)
		
		Do While Not EOF(1)
			Section = LineInput(1)
			' Only the first attachable block is read, up to :ATTREND or the end of the file.
			If Section = ":ATTRNAME=attachable" Then
				Do
					' The z1 flag means "keep this prompt". A line is treated as a prompt only if
					' characters 2 to 10 read "ATTRLIST=". A default line such as
					' ":ATTRLISTDEF=..." gives "ATTRLISTD" there, so it is never taken for a
					' prompt.
					z1 = 0
					If Not AttrPending Then
						If EOF(1) Then Exit Do
						Section = LineInput(1)
					End If
					' Clearing the flag here means a held line is reused for one pass only.
					' Because it is cleared before any exit that follows, AttrPending is always
					' False when this loop ends, and the setup loop below relies on that.
					AttrPending = False
					If Section = ":ATTREND" Then
						Exit Do
					ElseIf Mid(Section, 2, 9) = "ATTRLIST=" Then
						' Compare the attachable prompts with the Matrix array to see if the Matrix questions were answered,
						' if they were skip them  Attachables
						z1 = 1
						' Only IgnoredAttach(0) and IgnoredAttach(1) are compared. When an ignored
						' prompt is dropped, its default line is read on the next pass and
						' skipped, because it is not a prompt line.
						For J = 0 To 1
							'Line in file matches line in Matrix
							If Section = IgnoredAttach(J) Then
								z1 = 0
								Exit For
							End If
						Next 
						If z1 = 1 Then
							'THIS IS A QUESTION NOT ON "IgnoredAttach"  Matrix so write it to the list
							AttachQuestion = AttachQuestion & Section & vbCrLf
							'TO SEE THE PROMPT UNDERNEATH
							If EOF(1) Then Exit Do
							Section = LineInput(1)
							' The line after a kept prompt is added if it is the default line.
							' Any other line is handled on the next pass of the loop.
							If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
								AttachQuestion = AttachQuestion & Section & vbCrLf
							Else
								AttrPending = True
							End If
						End If
					End If
				Loop 
				Exit Do
			End If
		Loop 
		
		Call FileClose(1)
		
		'   Setup  Questions
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			' The defaults are reset on every line read. Since a match leaves the loop at once,
			' the result is checked with the next line's value, or unchecked with "0" when the key
			' never appears.
			chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtSetupProDefault.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(32) Then
				chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				' The value is everything from character 14 onward of the line after the key. With
				' a line shorter than 13 characters, the same Mid error and resume path applies as
				' for the header fields.
				txtSetupProDefault.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtProName.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(34) Then
				chkProName.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtProName.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkSetupMat.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtSetupMatDefault.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(36) Then
				chkSetupMat.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtSetupMatDefault.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtCoord.Text = "0"
			Section = LineInput(1)
			' This prompt and the part, job, company, programmer, operation, date and revision
			' prompts below are matched by literal text, not by a PostActual entry.
			If Section = ":ATTRLIST=chord length" Then
				chkCoord.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtCoord.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtZPreset.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(38) Then
				chkZPreset.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtZPreset.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtXPreset.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(40) Then
				chkXPreset.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtXPreset.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkWPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtWPreset.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(42) Then
				chkWPreset.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtWPreset.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkUPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtUPreset.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(44) Then
				chkUPreset.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtUPreset.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtMaxrpm.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(46) Then
				chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtMaxrpm.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkStartSync.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtStartSync.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(48) Then
				chkStartSync.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtStartSync.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkPartNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtPartNumber.Text = "0"
			Section = LineInput(1)
			If Section = ":ATTRLIST=part number" Then
				chkPartNumber.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtPartNumber.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkPartName.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtPartName.Text = "0"
			Section = LineInput(1)
			If Section = ":ATTRLIST=job name" Then
				chkPartName.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtPartName.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkCustomerName.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtCustomerName.Text = "0"
			Section = LineInput(1)
			If Section = ":ATTRLIST=company name" Then
				chkCustomerName.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtCustomerName.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkProgrammer.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtProgrammer.Text = "0"
			Section = LineInput(1)
			If Section = ":ATTRLIST=programmer" Then
				chkProgrammer.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtProgrammer.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtOperationNumber.Text = "0"
			Section = LineInput(1)
			If Section = ":ATTRLIST=operation description" Then
				chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtOperationNumber.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkDate.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtDate.Text = "0"
			Section = LineInput(1)
			If Section = ":ATTRLIST=date" Then
				chkDate.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtDate.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			chkRevision.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtRevision.Text = "0"
			Section = LineInput(1)
			If Section = ":ATTRLIST=revision" Then
				chkRevision.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtRevision.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		Call FileClose(1)
		
		' The setup block is parsed the same way as the attachable block. Prompts are checked
		' against sixteen ignore entries, IgnoredSetup(0) to IgnoredSetup(15), and kept prompts
		' with their default lines are collected into SetupQuestion.
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ATTRNAME=setup" Then
				Do
					z1 = 0
					If Not AttrPending Then
						If EOF(1) Then Exit Do
						Section = LineInput(1)
					End If
					AttrPending = False
					If Section = ":ATTREND" Then
						Exit Do
					ElseIf Mid(Section, 2, 9) = "ATTRLIST=" Then
						
						z1 = 1
						For J = 0 To 15
							'Line in file matches line in Matrix
							If Section = IgnoredSetup(J) Then
								z1 = 0
								Exit For
							End If
						Next 
						If z1 = 1 Then
							'THIS IS A QUESTION NOT ON "IgnoredSetup"  Matrix so write it to the list
							SetupQuestion = SetupQuestion & Section & vbCrLf
							'TO SEE THE PROMPT UNDERNEATH
							If EOF(1) Then Exit Do
							Section = LineInput(1)
							If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
								SetupQuestion = SetupQuestion & Section & vbCrLf
							Else
								AttrPending = True
							End If
						End If
					End If
				Loop 
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		Dim InfoPath As String
		' Every tool include written below points into the lathsrc folder under the application
		' directory, whatever path the post file used.
		InfoPath = My.Application.Info.DirectoryPath & "\lathsrc\"
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			' include files
			Section = LineInput(1)
			' Only uncommented include lines count, and matching is by substring. The first line
			' naming a known tool file ends the scan, so the order of the tests decides which name
			' wins. If no include line is found, ToolFile and the tool combo keep whatever they
			' held before.
			If InStr(Section, ":INCLUDE=") Then
				If Not (Microsoft.VisualBasic.Left(Section, 1) = "*") Then
					Dummy = Section
					If InStr(Dummy, "GENERAL.T32") Then
						'Write the :Include General tool path
						ToolFile = "*-----------------------------------" & vbCrLf
						ToolFile = ToolFile & ":INCLUDE=" & InfoPath & "LATHE.T32" & vbCrLf
						' The T32 tool files select combo entry 0 and the T99 files select entry
						' 1; GENERAL.T32 is rewritten as LATHE.T32.
						cboLatheTools.SelectedIndex = 0
						Exit Do
					ElseIf InStr(Dummy, "LATHE.T32") Then 
						'Write the :Include General tool path
						ToolFile = "*-----------------------------------" & vbCrLf
						ToolFile = ToolFile & ":INCLUDE=" & InfoPath & "LATHE.T32" & vbCrLf
						cboLatheTools.SelectedIndex = 0
						Exit Do
						
					ElseIf InStr(Dummy, "LATHE.T99") Then 
						'Write the :Include General tool path
						ToolFile = "*-----------------------------------" & vbCrLf
						ToolFile = ToolFile & ":INCLUDE=" & InfoPath & "LATHE.T99" & vbCrLf
						cboLatheTools.SelectedIndex = 1
						gg = 1
						
						Exit Do
					ElseIf InStr(Dummy, "LATH4AX.T32") Then 
						'Write the :Include General  4 axis tool path
						ToolFile = "*-----------------------------------" & vbCrLf
						ToolFile = ToolFile & ":INCLUDE=" & InfoPath & "LATH4AX.T32" & vbCrLf
						cboLatheTools.SelectedIndex = 0
						Exit Do
					ElseIf InStr(Dummy, "LATH4AX.T99") Then 
						'Write the :Include General tool path
						ToolFile = "*-----------------------------------" & vbCrLf
						ToolFile = ToolFile & ":INCLUDE=" & InfoPath & "LATH4AX.T99" & vbCrLf
						cboLatheTools.SelectedIndex = 1
						Exit Do
					Else
						' An include with an unknown name does not stop the scan, so a later
						' include line overwrites this value. The extension comes from the last
						' three characters of the line; for example, a line ending "MY.T50" gives
						' "LATHE.T50".
						ToolFile = "*-----------------------------------" & vbCrLf
						ToolFile = ToolFile & ":INCLUDE=" & InfoPath & "LATHE." & Microsoft.VisualBasic.Right(Section, 3) & vbCrLf
					End If
				End If
			End If
		Loop 
		
		FileClose(1)
		Exit Sub
PROC_ERR: 
		' After the message, Resume Next continues with the statement after the one that failed,
		' so later settings still load when one step fails.
		Call MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next
	End Sub
End Class
