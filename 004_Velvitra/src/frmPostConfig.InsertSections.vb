Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Reads the prototype postprocessor in PostName into SectionNumber, SavedSections, MscSections
	''' and the form controls. It opens and closes file number 1 once per item, and every setting
	''' gets a default before its search.
	''' </summary>
	Public Sub InsertSections()
		Dim Sections(500) As String 'Dummy string
		Dim CommentCounter As Integer 'For counting the number of lines in comment section of the prototype postprocessor
		
		'This inserts the sections from an old prototype postprocessor onto
		'the postprocessor created by the current version.
		
		Dim LineCount As Integer
		Dim SaveTemp As Integer
		Dim N As Integer
		Dim HasRecord As Short
		Dim SectionCount As Short
		Dim SectionLength As Short
		Dim ICount As Integer
		Dim TestPost As Short
		Dim CommentCount As Integer

		SectionCount = 0
		
		'First initialize the comment section in the current version by placing nothings in there
		
		For CommentCount = 1 To 500
			' "Done" marks unused slots. The comment join further down stops at the first "Done",
			' so every slot past the last stored comment line must keep it.
			Sections(CommentCount) = "Done"
		Next 
		
		'For example, this looks for the section, "SECTION=TOOL_PATH" in an old prototype
		'ignoring lines in between that may contain PowerMill commands:
		
		For LineCount = 0 To 99
			Dummy = "" 'initialize dummy
			' The file is reopened for every section, so each search starts at the top and section
			' order in the file does not matter.
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1) 'check the first line in the file in the existing PP
				If Section = SectionActual(LineCount) Then 'check that it is the same as the existing PP
					'Now look for that line in the prototype.
					For SaveTemp = 1 To 30
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						' A line that is "*" or starts with ":S", "**" or "* ", or the end of file, ends the section
						' body. Only up to 30 lines after the header are read.
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
							'If you get here, the section was taken, but contained no m-misc instructions
							SectionNumber(LineCount) = Dummy
							If Dummy = "" Then
								SectionNumber(LineCount) = "None"
								Dummy = "None"
							End If
							' The GoTo leaves both the For and the Do, so only the first matching
							' header in the file is used. The label sits before FileClose so the
							' file is closed on either path.
							GoTo NextLineCount
						Else
							'If you get here, the section was taken, and add it to the dummy string
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
					Next SaveTemp
				End If
			Loop 
NextLineCount: 
			FileClose(1)
			' If the header never appears, Dummy is still "", so the slot is marked "None".
			If Dummy = "" Then SectionNumber(LineCount) = "None"
		Next LineCount
		Dummy = "" 'initialize dummy
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1) 'check the first line in the file in the existing PP
			' Text from header SectionActual(125) is stored in SectionNumber(110), not in a slot
			' matching its header index.
			If Section = SectionActual(125) Then 'check that it is the same as the existing PP
				'Now look for that line in the prototype.
				For SaveTemp = 1 To 30
					If EOF(1) Then Section = "*" Else Section = LineInput(1)
					If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
						'If you get here, the section was taken, but contained no m-misc instructions
						SectionNumber(110) = Dummy
						If Dummy = "" Then
							SectionNumber(110) = "None"
							Dummy = "None"
						End If
						GoTo NextComment
						
					Else
						'If you get here, the section was taken, and add it to the dummy string
						Section = Section & vbCrLf
						Dummy = Dummy & Section
					End If
				Next SaveTemp
			End If
		Loop 
NextComment: 
		FileClose(1)
		If Dummy = "" Then SectionNumber(110) = "None"
		'Now that we have all of the sections in the file, load in the postprocessor settings
		'The PP settings here will be different from the ones that people will save from here on.
		
		'OK, we want the prototype sections loaded onto the other prototype sections
		Dim MiscCount As Short
		
		MiscCount = 0
		'initialize the section count at 0
		SectionCount = 0
		SavedSections(SectionCount) = ""
		MscSections(SectionCount) = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			'We will assume the first line contains an m-misc, then take it until the end of the section.
			'However, there are certain sections that contain prototype PowerMill instructions in them
			TestPost = 1
			Section = LineInput(1)
			' This pass keeps only headers not in 0..99, not in 127..160 and not in
			' IgnoredSections(0..24). Those sections are carried over as new sections.
			If Microsoft.VisualBasic.Left(Section, 8) = ":SECTION" Then
				'Start the lines for LineCounts of the first 100 sections.
				For LineCount = 0 To 99
					If Section = SectionActual(LineCount) Then
						TestPost = 0
						Exit For
					End If
				Next 
				'Start the lines for LineCounts of the M99 sections.
				For LineCount = 127 To 160
					If Section = SectionActual(LineCount) Then
						TestPost = 0
						Exit For
					End If
				Next 
				'End the lines for LineCounts of the M99 sections.
				If TestPost = 1 Then
					'If the section is a new section not found in the prototype, you want to add it.
					For CommentCount = 0 To 24
						If Section = IgnoredSections(CommentCount) Then
							' MiscCount flags an ignored section for this header only and is reset
							' to 0 below.
							MiscCount = 1
							Exit For
						End If
					Next 
				End If
				If TestPost = 1 And MiscCount = 0 Then
					'If you get here, it is a section that has not yet been looked at.
					SectionLength = Len(Section)
					' Start 10 skips the 9 characters of ":SECTION=". For example, ":SECTION=FOO"
					' stores "FOO". A length past the end just takes the rest.
					MscSections(SectionCount) = Mid(Section, 10, SectionLength)
					'First collect the comment
					Do While Not EOF(1)
						' For OPTIONAL_STOP the two lines after the header are skipped and no body
						' is kept, so its SavedSections slot stays "".
						If Section = ":SECTION=OPTIONAL_STOP" Then
							Section = LineInput(1)
							Section = LineInput(1)
							Exit Do
						Else
							'Here begins the code collecting the m-misc (or other) code between sections.
							Section = LineInput(1)
							If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
								'If you get here, the section was taken, but contained no m-misc instructions
								Exit Do
							Else
								'If you get here, the section was taken, and add it to the dummy string
								SavedSections(SectionCount) = SavedSections(SectionCount) & Section
								SavedSections(SectionCount) = SavedSections(SectionCount) & vbCrLf 'Adds a new line after the line read in
							End If
						End If
					Loop 
					' The next slot is cleared before use, so the slot after the last collected
					' section always holds "".
					SectionCount = SectionCount + 1
					SavedSections(SectionCount) = ""
					MscSections(SectionCount) = ""
					MiscCount = 0
				End If
				'End if (Testpost = 1 And MiscCount = 0)
				MiscCount = 0
			End If
			'End If (Left(Section, 8) = ":SECTION")
		Loop 
		FileClose(1)
		
		
		
		'start the sequencing part.
		FileOpen(1, PostName, OpenMode.Input)
		' Default used when the key line is absent.
		txtSeq(1).Text = "1"
		Do While Not EOF(1)
			Section = LineInput(1)
			' Under Option Strict Off a nonzero InStr position counts as True. The value is taken
			' from character 9 on. For example, a 10-character line gives CharCount 2, which is
			' characters 9 and 10.
			If InStr(Section, SectionActual(100)) Then
				CharCount = Len(Section) - 8
				txtSeq(1).Text = Mid(Section, 9, CharCount)
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		txtSeq(2).Text = "1"
		' There is no Exit Do here, so the last matching line in the file sets txtSeq(2).
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(101)) Then
				CharCount = Len(Section) - 18
				txtSeq(2).Text = Mid(Section, 19, CharCount)
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		txtSeq(3).Text = "9999"
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(102)) Then
				CharCount = Len(Section) - 17
				txtSeq(3).Text = Mid(Section, 18, CharCount)
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		chkMMisc(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(103)) Then
				CharCount = Len(Section) - 22
				Dummy = Mid(Section, 23, CharCount)
				If Dummy = "YES" Then chkMMisc(1).CheckState = System.Windows.Forms.CheckState.Checked
				If Dummy = "1" Then chkMMisc(1).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		chkMMisc(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(104)) Then
				CharCount = Len(Section) - 24
				Dummy = Mid(Section, 25, CharCount)
				If Dummy = "YES" Then chkMMisc(3).CheckState = System.Windows.Forms.CheckState.Checked
				If Dummy = "1" Then chkMMisc(3).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		chkSmallArc.CheckState = System.Windows.Forms.CheckState.Unchecked
		txtArcRound.Text = ".00005"
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(105)) Then
				CharCount = Len(Section) - 17
				Dummy = Mid(Section, 18, CharCount)
				If Dummy = "YES" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
				If Dummy = "1" Then chkSmallArc.CheckState = System.Windows.Forms.CheckState.Checked
				' The rounding value is on the line right after the small-arc flag, from character
				' 24.
				Section = LineInput(1)
				CharCount = Len(Section) - 23
				txtArcRound.Text = Mid(Section, 24, CharCount)
				'If you get here, you have sucked everything you want from the small arc section
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		chkMMisc(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(107)) Then
				CharCount = Len(Section) - 21
				Dummy = Mid(Section, 22, CharCount)
				If Dummy = "YES" Then chkMMisc(2).CheckState = System.Windows.Forms.CheckState.Checked
				If Dummy = "1" Then chkMMisc(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		txtMMisc(1).Text = "0"
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(108)) Then
				CharCount = Len(Section) - 17
				Dummy = Mid(Section, 18, CharCount)
				txtMMisc(1).Text = Dummy
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		' Default is optSeq(1). Values "1" to "5" select optSeq(2) to optSeq(6), and other values
		' keep the default.
		optSeq(1).Checked = True
		optSeq(2).Checked = False
		optSeq(3).Checked = False
		optSeq(4).Checked = False
		optSeq(5).Checked = False
		optSeq(6).Checked = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(109)) Then
				CharCount = Len(Section) - 15
				Dummy = Mid(Section, 16, CharCount)
				If Dummy = "1" Then
					optSeq(1).Checked = False
					optSeq(2).Checked = True
					optSeq(3).Checked = False
					optSeq(4).Checked = False
					optSeq(5).Checked = False
					optSeq(6).Checked = False
				End If
				If Dummy = "2" Then
					optSeq(1).Checked = False
					optSeq(2).Checked = False
					optSeq(3).Checked = True
					optSeq(4).Checked = False
					optSeq(5).Checked = False
					optSeq(6).Checked = False
				End If
				If Dummy = "3" Then
					optSeq(1).Checked = False
					optSeq(2).Checked = False
					optSeq(3).Checked = False
					optSeq(4).Checked = True
					optSeq(5).Checked = False
					optSeq(6).Checked = False
				End If
				If Dummy = "4" Then
					optSeq(1).Checked = False
					optSeq(2).Checked = False
					optSeq(3).Checked = False
					optSeq(4).Checked = False
					optSeq(5).Checked = True
					optSeq(6).Checked = False
				End If
				If Dummy = "5" Then
					optSeq(1).Checked = False
					optSeq(2).Checked = False
					optSeq(3).Checked = False
					optSeq(4).Checked = False
					optSeq(5).Checked = False
					optSeq(6).Checked = True
				End If
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		optArcCenter(1).Checked = False
		optArcCenter(2).Checked = True
		optArcCenter(3).Checked = False
		optArcCenter(4).Checked = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(110)) Then
				CharCount = Len(Section)
				' Only the last character is used: "0" selects 1, "2" selects 3, "3" selects 4.
				' Anything else, including "1", keeps the default 2.
				Dummy = Microsoft.VisualBasic.Right(Section, 1)
				If Dummy = "0" Then
					optArcCenter(1).Checked = True
					optArcCenter(2).Checked = False
					optArcCenter(3).Checked = False
					optArcCenter(4).Checked = False
				End If
				If Dummy = "2" Then
					optArcCenter(1).Checked = False
					optArcCenter(2).Checked = False
					optArcCenter(3).Checked = True
					optArcCenter(4).Checked = False
				End If
				If Dummy = "3" Then
					optArcCenter(1).Checked = False
					optArcCenter(2).Checked = False
					optArcCenter(3).Checked = False
					optArcCenter(4).Checked = True
				End If
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		txtMMisc(2).Text = "0"
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(111)) Then
				CharCount = Len(Section)
				' A length of Len(Section) simply takes the rest of the line from character 20.
				Dummy = Mid(Section, 20, CharCount)
				txtMMisc(2).Text = Dummy
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		cboMulti.SelectedIndex = 2
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(112)) Then
				CharCount = Len(Section) - 19
				Dummy = Mid(Section, 20, CharCount)
				' Numeric codes and the RT_/RA_ names map to the same indexes. For example, "6"
				' and "RT_THX" both give index 1. Unmatched values keep index 2.
				If Dummy = "6" Then cboMulti.SelectedIndex = 1
				If Dummy = "18" Then cboMulti.SelectedIndex = 2
				If Dummy = "10" Then cboMulti.SelectedIndex = 3
				If Dummy = "34" Then cboMulti.SelectedIndex = 4
				If Dummy = "11" Then cboMulti.SelectedIndex = 5
				If Dummy = "35" Then cboMulti.SelectedIndex = 6
				If Dummy = "RT_THX" Then cboMulti.SelectedIndex = 1
				If Dummy = "RT_THY" Then cboMulti.SelectedIndex = 2
				If Dummy = "RT_TTX" Then cboMulti.SelectedIndex = 3
				If Dummy = "RT_TTY" Then cboMulti.SelectedIndex = 4
				If Dummy = "RA_THX" Then cboMulti.SelectedIndex = 5
				If Dummy = "RTY_RTX" Then cboMulti.SelectedIndex = 6
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		optIpm.Checked = True
		optIpr.Checked = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, SectionActual(113)) Then
				CharCount = Len(Section) - 13
				Dummy = Mid(Section, 14, CharCount)
				If Dummy = "1" Then
					optIpm.Checked = True
					optIpr.Checked = False
				End If
				If Dummy = "2" Then
					optIpm.Checked = False
					optIpr.Checked = True
				End If
				Exit Do
			End If
		Loop 
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input)
		chkDebug.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' This is an exact match, so the header line being present is enough to turn debug on.
			If Section = SectionActual(114) Then
				chkDebug.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		Dim temp2 As Short
		
		temp2 = 0
		
		Dummy = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			' temp2 becomes 1 whenever this header is found, even with an empty body. Only a
			' missing header leads to the default comment below.
			If Section = SectionActual(115) Then
				'That means that the comment section is found in the prototype
				For SaveTemp = 1 To 30
					Section = LineInput(1)
					If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
						'If you get here, the section was taken, but contains that operator comment line
						SectionNumber(109) = Dummy
						If Dummy = "" Then
							SectionNumber(109) = "None"
							Dummy = "None"
							temp2 = 1
						End If
						GoTo NextOperatorComment
					Else
						'That means you got the line to to a different line command,
						Section = Section & vbCrLf
						Dummy = Dummy & Section
						temp2 = 1
					End If
				Next SaveTemp
			End If
		Loop 
NextOperatorComment: 
		FileClose(1)
		' With no operator-comment section, a one-line default template is stored.
		If temp2 = 0 Then
			'That means no comment section was found in the postprocessor.
			'So now create a default and stick it in.
			Dummy = ":T:<N><OPR_COMMENT><EOL>" & vbCrLf
			SectionNumber(109) = Dummy
		End If
		For N = 100 To 108
			FileOpen(1, PostName, OpenMode.Input)
			Dummy = ""
			SectionNumber(N) = "None"
			' Maps N = 100..108 onto headers SectionActual(116..124). For example, N = 100 reads
			' SectionActual(116).
			HasRecord = N + 16
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = SectionActual(HasRecord) Then
					For SaveTemp = 1 To 30
						Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
							'If you get here, the section was taken, but contained no m-misc instructions
							SectionNumber(N) = Dummy
							If Dummy = "" Then
								SectionNumber(N) = "None"
								Dummy = "None"
							End If
							'Exits after the first comment.  Otherwise we get lots of comments.
							GoTo NextRecord
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
					Next SaveTemp
				End If
			Loop 
NextRecord: 
			FileClose(1)
		Next N
		'New stuff to handle for the postprocessor comments
		FileOpen(1, PostName, OpenMode.Input)
		SectionNumber(111) = "None"
		Dummy = ""
		Do While Not EOF(1)
			Section = LineInput(1)
			' Only the first 15 characters are compared, so text after them on the header line is
			' ignored.
			If Microsoft.VisualBasic.Left(Section, 15) = SectionActual(126) Then
				'We are at the part of the postprocessor where the comments start.
				For CommentCounter = 1 To 500
					' Hitting end of file before "*END COMMENTS" leaves SectionNumber(111) as
					' "None" and goes on to load sections 127 to 160 below.
					If EOF(1) Then
						'Take care of the case where you reach the end of file without the end of comments being beind seen.
						SectionNumber(111) = "None"
						GoTo NextStuff
					End If
					Section = LineInput(1)
					If Microsoft.VisualBasic.Left(Section, 13) = "*END COMMENTS" Then
						'If you get here, you have encountered the end of the comments.
						'We can now save the comments into SectionNumber
						For ICount = 1 To 500
							If Sections(ICount) = "Done" Then
								Exit For
							End If
							' Lines are joined with vbCrLf between them but none after the last.
							' For example, lines A and B give "A" & vbCrLf & "B".
							If Sections(ICount + 1) <> "Done" Then
								Dummy = Dummy & Sections(ICount) & vbCrLf
							Else
								Dummy = Dummy & Sections(ICount)
							End If
						Next ICount
						'Save this result into the local variable SectionNumber.
						SectionNumber(111) = Dummy
						GoTo NextStuff
					Else
						'We are in the comments section here, so add lines to the sections string.
						Sections(CommentCounter) = Section
					End If
				Next CommentCounter
			End If
		Loop 
NextStuff: 
		FileClose(1)
		For N = 127 To 160
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = SectionActual(N) Then
					'That means that the comment section is found in the prototype
					For SaveTemp = 1 To 30
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Then
							'If you get here, the section was taken, but contains that operator comment line
							SectionNumber(N) = Dummy
							If Dummy = "" Then
								SectionNumber(N) = "None"
								Dummy = "None"
							End If
							GoTo NextMiscSection
						Else
							'That means you got the line to to a different line command,
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
					Next SaveTemp
				End If
			Loop 
NextMiscSection: 
			FileClose(1)
			If Dummy = "" Then SectionNumber(N) = "None"
		Next N
	End Sub
End Class
