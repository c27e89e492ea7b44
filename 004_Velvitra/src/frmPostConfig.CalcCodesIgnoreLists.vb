' Reads named sections out of the text file at PostName and turns them into shared form-level
' strings (InitCodes, GGcode, MMcode, ResetReg, Setup) and option-button states. It also fills
' fixed lookup arrays of strings to skip, disables code buttons according to HiedenhainStyle, and
' rebuilds the setup attribute block whenever the X min or X max text changes. CalcInitCodes fills
' IgnoredClc itself before it uses it. Every reader opens the file as number 1, reads lines into
' the shared Section variable and closes it again. Each reader must therefore finish before
' another one opens the file.
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
#End Region
	
	Public Sub CalcInitCodes()
		
		' This subroutine will calculate all the CALC codes for the output.dat param section.
		'  It will skip initialization values that are questionable and must be entered during
		'  post post.  (Radius compensation for example).  These codes will be entered the
		'  first time we read the output file so that we do not ask for them next time on a
		'  second pass.
		
		Call Ignored_Calc_Sections() ' Set up string of params to ignore
		
		' Cleared first so that calling this again rebuilds the list instead of appending to the
		' previous result.
		InitCodes = ""
		
		Dim IgnoredIndex As Integer
		Dim IgnoredFlag As Short
		Dim i As Short
		IgnoredFlag = 0
		i = 0
		
		' Defaults are option 1 for the multi-axis group and option 4 for the rotation group. They
		' change only if the section holds a MULTIAXIS_TYPE or ROTATION_DIRECTION line whose last
		' character is a recognised digit.
		optMulti(1).Checked = True
		optMulti(2).Checked = False
		optMulti(3).Checked = False
		optMulti(4).Checked = True
		optMulti(5).Checked = False
		
		' File number 1 must not already be open, because FileOpen raises an error on a number
		' that is in use.
		FileOpen(1, PostName, OpenMode.Input)
		
		' Look for Calc_init_code section
		Do Until EOF(1)
			IgnoredFlag = 0
			Section = LineInput(1)
			
			If Section = ":SECTION=CALC_INIT_CODES" Then
				Do Until EOF(1)
					Section = LineInput(1) ' Once found look at other lines
					
					' A line ends the section if it is exactly "*" or starts with ":S", "**" or "*
					' ". A line such as "*X" or an empty line does not end it, so it is kept as a
					' code line. The line that ends the section is consumed and not added.
					If (Section = "*") Or (Microsoft.VisualBasic.Left(Section, 2) = ":S") Or (Microsoft.VisualBasic.Left(Section, 2) = "**") Or (Microsoft.VisualBasic.Left(Section, 2) = "* ") Then Exit Do
					
					' The upper bound 14 must equal the last index that Ignored_Calc_Sections
					' fills.
					For IgnoredIndex = 0 To 14
						' The match is a substring test, so "SEQ" also drops any line containing
						' SEQ_INCREMENT or SEQ_CONFIG. Because the loop stops at the first hit, a
						' MULTIAXIS_TYPE or ROTATION_DIRECTION line is only read for its value if
						' no earlier entry, such as SEQ or AIC, also appears in it.
						If InStr(1, Section, IgnoredClc(IgnoredIndex)) > 0 Then
							' Set multi button and rot dir from the value in the line
							If IgnoredClc(IgnoredIndex) = "MULTIAXIS_TYPE" Then
								Dim MultiAxis As Integer = Len(Section)
								
								' Only the last character is checked. "MULTIAXIS_TYPE=2" selects
								' option 3, and a value of 10 ends in "0" and selects option 1. A
								' last character other than 0, 1 or 2 leaves the current options
								' unchanged.
								If Microsoft.VisualBasic.Right(Section, 1) = "0" Then
									optMulti(1).Checked = True
									optMulti(2).Checked = False
									optMulti(3).Checked = False
								End If
								If Microsoft.VisualBasic.Right(Section, 1) = "1" Then
									optMulti(1).Checked = False
									optMulti(2).Checked = True
									optMulti(3).Checked = False
								End If
								If Microsoft.VisualBasic.Right(Section, 1) = "2" Then
									optMulti(1).Checked = False
									optMulti(2).Checked = False
									optMulti(3).Checked = True
								End If
							End If
							
							If IgnoredClc(IgnoredIndex) = "ROTATION_DIRECTION" Then
								' Same last-character rule: 0 selects option 4 and 1 selects
								' option 5. Any other digit keeps the default.
								If Microsoft.VisualBasic.Right(Section, 1) = "0" Then
									optMulti(4).Checked = True
									optMulti(5).Checked = False
								End If
								If Microsoft.VisualBasic.Right(Section, 1) = "1" Then
									optMulti(4).Checked = False
									optMulti(5).Checked = True
								End If
							End If
							
							' Marks the line as ignored, so it is dropped from InitCodes even when
							' it was only used to set the options.
							IgnoredFlag = 1
							Exit For
						End If
					Next 
					
					' Each kept line is added with CRLF. For example, lines "A=1", "SEQ=10" and
					' "B=2" give "A=1" & vbCrLf & "B=2" & vbCrLf.
					If IgnoredFlag = 0 Then InitCodes = InitCodes & Section & vbCrLf
					' The reset must happen here because the inner loop never returns to the reset
					' at the top of the outer loop.
					IgnoredFlag = 0
				Loop 
				' Only the first CALC_INIT_CODES section in the file is read.
				Exit Do
			End If
		Loop 
		
		Call FileClose(1)
		
	End Sub
	
	''' <summary>
	''' Fills IgnoredClc indexes 0 to 14. These are the substrings that CalcInitCodes removes from
	''' the init codes, and the last two also drive the option buttons.
	''' </summary>
	Sub Ignored_Calc_Sections()
		' Note: if you add any ignored param commands be sure to enlarge the IgnoredClc
		' array to hold the new entries.
		
		IgnoredClc(0) = "DEFINING_MACRO"
		IgnoredClc(1) = "OFFSET_RESIDENT"
		IgnoredClc(2) = "SEQ"
		IgnoredClc(3) = "SEQ_INCREMENT"
		IgnoredClc(4) = "MAX_SEQUENCE"
		IgnoredClc(5) = "RAPID_FEEDRATE"
		IgnoredClc(6) = "END_OF_TAPE_PRELOAD"
		IgnoredClc(7) = "NO_SMALL_ARC"
		IgnoredClc(8) = "ARC_ROUNDING_POINT"
		IgnoredClc(9) = "LAST_PRELOAD"
		IgnoredClc(10) = "SEQ_CONFIG"
		IgnoredClc(11) = "AIC"
		IgnoredClc(12) = "FEEDTYPE"
		IgnoredClc(13) = "MULTIAXIS_TYPE"
		IgnoredClc(14) = "ROTATION_DIRECTION"
		
	End Sub
	
	
	''' <summary>
	''' Builds two comment blocks, one for G codes and one for M codes. Each gets a banner and
	''' header, then only the lines of its section that start with ":C:".
	''' </summary>
	Sub CalcGcodeMcode()
		
		' These lists of Gcodes will be placed in the instruction file as a
		' comment only list.  The use can copy them over into the initial
		' codes if s/he wants.
		
		' first get the Gcode list
		GGcode = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do Until EOF(1)
			Section = LineInput(1)
			
			If Section = ":SECTION=CALC_INIT_GCODES" Then
				GGcode = GGcode & "*-----------------------------------" & vbCrLf
				GGcode = GGcode & Section & vbCrLf
				GGcode = GGcode & "*----------------------------------------------------------------------------*" & vbCrLf
				GGcode = GGcode & "*   G Code Definition     G Group Definition          G Modal Definition     *" & vbCrLf
				GGcode = GGcode & "*----------------------------------------------------------------------------*" & vbCrLf
				' now put in all the comments
				Do Until EOF(1)
					Section = LineInput(1)
					
					' The G block ends at the next line starting with ":S" and gets a closing "*"
					' line. The M block below ends the same way but without that line.
					If Microsoft.VisualBasic.Left(Section, 2) = ":S" Then
						' this is the end of the Gcode calc
						GGcode = GGcode & "*" & vbCrLf ' end the Gcode section of the OUTPUT.DAT file
						Exit Do
					End If
					
					If Microsoft.VisualBasic.Left(Section, 3) = ":C:" Then
						GGcode = GGcode & Section & vbCrLf
					End If
				Loop 
				
				' Stops scanning after the first G section, so the file must be reopened to find
				' the M section.
				Exit Do
			End If
			
		Loop 
		
		FileClose(1)
		
		' Now get the Mcodes
		MMcode = ""
		' Reopening restarts reading from the top of the file, so the M section is found whether
		' it comes before or after the G section.
		FileOpen(1, PostName, OpenMode.Input)
		Do Until EOF(1)
			Section = LineInput(1)
			
			If Section = ":SECTION=CALC_INIT_MCODES" Then
				MMcode = MMcode & "*-----------------------------------" & vbCrLf
				MMcode = MMcode & Section & vbCrLf
				MMcode = MMcode & "*----------------------------------------------------------------------------*" & vbCrLf
				MMcode = MMcode & "*   M Code                M Group               M Modal                      *" & vbCrLf
				MMcode = MMcode & "*----------------------------------------------------------------------------*" & vbCrLf
				
				' now put in all the comments
				Do Until EOF(1)
					Section = LineInput(1)
					
					If Microsoft.VisualBasic.Left(Section, 2) = ":S" Then
						' this is the end of the Mcode calc
						
						Exit Do
					End If
					
					If Microsoft.VisualBasic.Left(Section, 3) = ":C:" Then
						MMcode = MMcode & Section & vbCrLf
					End If
				Loop 
				
				Exit Do
			End If
			
		Loop 
		
		FileClose(1)
		
	End Sub
	
	Sub CalcResetReg()
		
		' ResetReg stays empty if the file has no CALC_RESET_REGISTERS header.
		ResetReg = ""
		FileOpen(1, PostName, OpenMode.Input)
		Do Until EOF(1)
			Section = LineInput(1)
			
			' The outer loop has no Exit Do after this block and keeps scanning. If the header
			' occurs twice, ResetReg is started again from "*", so the last occurrence is the one
			' kept.
			If Section = ":SECTION=CALC_RESET_REGISTERS" Then
				ResetReg = "*" & vbCrLf
				ResetReg = ResetReg & Section & vbCrLf
				Do Until EOF(1)
					Section = LineInput(1)
					
					' Uses the same end-of-section test as CalcInitCodes. Unlike there, every line
					' up to the end is copied, with no filtering.
					If (Section = "*") Or (Microsoft.VisualBasic.Left(Section, 2) = ":S") Or (Microsoft.VisualBasic.Left(Section, 2) = "**") Or (Microsoft.VisualBasic.Left(Section, 2) = "* ") Then Exit Do
					
					ResetReg = ResetReg & Section & vbCrLf
				Loop 
			End If
		Loop 
		
		FileClose(1)
	End Sub
	
	''' <summary>
	''' Fills IgnoredOperQuestions indexes 0 to 7 with complete ":OPERLIST=" lines, so a match has
	''' to be against the whole text.
	''' </summary>
	Sub Ignored_Oper_Questions()
		' Sub used to add more ignored param codes.
		
		IgnoredOperQuestions(0) = ":OPERLIST=abs inc"
		IgnoredOperQuestions(1) = ":OPERLIST=coolant"
		IgnoredOperQuestions(2) = ":OPERLIST=dwell"
		IgnoredOperQuestions(3) = ":OPERLIST=rigid tap"
		IgnoredOperQuestions(4) = ":OPERLIST=machine compensation"
		IgnoredOperQuestions(5) = ":OPERLIST=display tool offset"
		IgnoredOperQuestions(6) = ":OPERLIST=x tool change"
		IgnoredOperQuestions(7) = ":OPERLIST=y tool change"
		
	End Sub
	
	''' <summary>
	''' Fills IgnoredAttach indexes 0 and 1.
	''' </summary>
	Sub Ignored_Attachable()
		
		IgnoredAttach(0) = ":ATTRLIST=program stop"
		IgnoredAttach(1) = ":ATTRLIST=optional stop"
		
	End Sub
	
	''' <summary>
	''' Each string has the same text as an ":ATTRLIST=" line written by the TextChanged handlers
	''' below. Those handlers also write a "revision" entry, which is not in this list.
	''' </summary>
	Sub Ignored_Setup()
		
		IgnoredSetup(0) = ":ATTRLIST=program number"
		IgnoredSetup(1) = ":ATTRLIST=program id"
		IgnoredSetup(2) = ":ATTRLIST=material"
		IgnoredSetup(3) = ":ATTRLIST=thickness"
		IgnoredSetup(4) = ":ATTRLIST=chord length"
		IgnoredSetup(5) = ":ATTRLIST=part number"
		IgnoredSetup(6) = ":ATTRLIST=job name"
		IgnoredSetup(7) = ":ATTRLIST=company name"
		IgnoredSetup(8) = ":ATTRLIST=programmer"
		IgnoredSetup(9) = ":ATTRLIST=operation description"
		IgnoredSetup(10) = ":ATTRLIST=date"
		IgnoredSetup(11) = ":ATTRLIST=x min"
		IgnoredSetup(12) = ":ATTRLIST=x max"
		IgnoredSetup(13) = ":ATTRLIST=y min"
		IgnoredSetup(15) = ":ATTRLIST=y max"
		IgnoredSetup(16) = ":ATTRLIST=z min"
		IgnoredSetup(17) = ":ATTRLIST=z max"
	End Sub
	
	''' <summary>
	''' Fills indexes 0 to 6: the six min/max attribute lines followed by one section header line.
	''' </summary>
	Sub ExtraHeidSetup()
		
		' Set up extra velvitra setups
		VelvitraExtraSetup(0) = ":ATTRLIST=x min"
		VelvitraExtraSetup(1) = ":ATTRLIST=x max"
		VelvitraExtraSetup(2) = ":ATTRLIST=y min"
		VelvitraExtraSetup(3) = ":ATTRLIST=y max"
		VelvitraExtraSetup(4) = ":ATTRLIST=z min"
		VelvitraExtraSetup(5) = ":ATTRLIST=z max"
		VelvitraExtraSetup(6) = ":SECTION=OUTPUT_TOOL"
	End Sub
	
	''' <summary>
	''' This sub only disables buttons and never re-enables them. Calling it after a style change
	''' leaves the buttons from the earlier call disabled. Any value other than exactly "*ISO",
	''' including empty, takes the Velvitra branch.
	''' </summary>
	Sub CalcEnableButtons()
		
		' Disable the M, G codes that the Velvitra or ISO style does not use
		
		If HiedenhainStyle = "*ISO" Then
			' Disable all M, G codes not required by ISO styles
			cmdCode(26).Enabled = False
			cmdCode(27).Enabled = False
			cmdCode(28).Enabled = False
			cmdCode(29).Enabled = False
			cmdCode(30).Enabled = False
			cmdCode(31).Enabled = False
			cmdCode(32).Enabled = False
			cmdCode(33).Enabled = False
			cmdCode(34).Enabled = False
			cmdCode(35).Enabled = False
			cmdCode(36).Enabled = False
			cmdCode(38).Enabled = False
			cmdCode(39).Enabled = False
			cmdCode(42).Enabled = False
			cmdCode(43).Enabled = False
			cmdCode(44).Enabled = False
			cmdCode(45).Enabled = False
			cmdCode(46).Enabled = False
			cmdCode(52).Enabled = False
			cmdCode(54).Enabled = False
			cmdCode(79).Enabled = False
			cmdCode(81).Enabled = False
			cmdCode(93).Enabled = False
			cmdCode(95).Enabled = False
			cmdCode(107).Enabled = False
			cmdCode(108).Enabled = False
			cmdCode(109).Enabled = False
		Else
			' Disable all M, G codes not required by Velvitra styles
			cmdCode(2).Enabled = False
			cmdCode(4).Enabled = False
			cmdCode(5).Enabled = False
			cmdCode(6).Enabled = False
			cmdCode(7).Enabled = False
			cmdCode(9).Enabled = False
			cmdCode(10).Enabled = False
			cmdCode(11).Enabled = False
			cmdCode(12).Enabled = False
			cmdCode(13).Enabled = False
			cmdCode(14).Enabled = False
			cmdCode(15).Enabled = False
			cmdCode(16).Enabled = False
			cmdCode(17).Enabled = False
			cmdCode(18).Enabled = False
			cmdCode(19).Enabled = False
			cmdCode(20).Enabled = False
			cmdCode(21).Enabled = False
			cmdCode(22).Enabled = False
			cmdCode(23).Enabled = False
			cmdCode(24).Enabled = False
			cmdCode(25).Enabled = False
			
			cmdCode(35).Enabled = False
			cmdCode(37).Enabled = False
			cmdCode(40).Enabled = False
			cmdCode(41).Enabled = False
			cmdCode(47).Enabled = False
			cmdCode(48).Enabled = False
			cmdCode(49).Enabled = False
			cmdCode(50).Enabled = False
			cmdCode(51).Enabled = False
			cmdCode(53).Enabled = False
			cmdCode(79).Enabled = False
			cmdCode(81).Enabled = False
			
			cmdCode(107).Enabled = False
			cmdCode(108).Enabled = False
			cmdCode(109).Enabled = False
		End If
	End Sub

    ''' <summary>
    ''' Rebuilds the whole setup attribute block from every checkbox and text box each time the text
    ''' changes, and stores it in both Setup and txtSetupCode. CheckState is used as a Boolean:
    ''' Unchecked (0) skips an entry, while Checked and Indeterminate both include it. The body
    ''' matches txtXMin_TextChanged, so a change to one must be copied to the other.
    ''' </summary>
    Private Sub txtXMax_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXMax.TextChanged
		
		Setup = "*-----------------------------------" & vbCrLf
		' Setup tag
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		' Entries always come out in this fixed order. For example, with only chkDate and
		' chkMinMax(2) checked and txtXMax holding "100", the body between header and trailer is
		' ":ATTRLIST=date", ":ATTRLISTDEF=" plus the date text, ":ATTRLIST=x max",
		' ":ATTRLISTDEF=100".
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		
		' The trailer is added even when no box is checked, so the block is then just the header
		' lines followed by these three.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
    ''' <summary>
    ''' Pressing Enter in the X max box moves focus to chkMinMax(3). Any other key is left to the
    ''' text box.
    ''' </summary>
    Private Sub txtXMax_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtXMax.KeyDown
        Dim Keycode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If Keycode = System.Windows.Forms.Keys.Return Then
            chkMinMax(3).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as txtXMax_TextChanged, run when the X min text changes.
    ''' </summary>
    Private Sub txtXMin_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXMin.TextChanged
		
		Setup = "*-----------------------------------" & vbCrLf
		' Setup tag
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
    ''' <summary>
    ''' Pressing Enter in the X min box moves focus to chkMinMax(1).
    ''' </summary>
    Private Sub txtXMin_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtXMin.KeyDown
        Dim Keycode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If Keycode = System.Windows.Forms.Keys.Return Then
            chkMinMax(1).Focus()
        End If
    End Sub
End Class
