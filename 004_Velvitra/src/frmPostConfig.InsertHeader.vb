' Fills the post configuration form from the post file named by PostName, making one pass through
' that file for each setting. First it loads the key tables and sets shared words (T, F, y, n,
' NO181 and others). Each pass appends one of those words to a key to form the exact line it looks
' for. Every block follows the same order: open file number 1, set the control's default, read
' lines until a match or end of file, set the control, then close the file. Later blocks rely on
' earlier ones: the X-axis and Y-axis scans check opt5Axis and optXAxis, and the tool-address
' reads open the library path found by the library scan. Along the way it also builds the shared
' strings AttachQuestion, SetupQuestion, Library and ToolFile from lines it copies or composes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
#Region "Insert Header"
	
	''' <summary>
	''' Needs PostName to name a readable post file, since every block below reopens it. Each
	''' control ends with either the value found in the file or the default set just before its
	''' scan. Calling this again therefore overwrites whatever the user changed on the form.
	''' </summary>
	Public Sub InsertHeader()
        ' FileName receives the post file's folder in the library block. ToolFilePath is the
        ' folder that the rewritten include line points to.
        Dim FileName, ToolFilePath As String
		
		' These loaders fill PostActual, IgnoredAttach, IgnoredSetup and VelvitraExtraSetup.
		' Every scan below compares against those tables, so they must run before the first
		' FileOpen.
		LoadPostActual()
		LoadSectionActual()
		Ignored_Sections()
		Ignored_Attachable()
		Ignored_Setup()
		ExtraHeidSetup()
		
		'Define universal True/False
		T = "TRUE"
		' Most scans compare a whole line with a PostActual key followed by one of these words. A
		' line matches only when it is exactly key plus word, with nothing before or after.
		F = "FALSE"
		y = "YES"
		n = "NO"
		
		' Extra suffix words for the quadrant, arc and axis keys, appended to keys in the same way
		' as T and F.
		NO181 = "NO181"
		NO360 = "NO360"
		COORD = "COORD"
		RADIAL = "RADIAL"
		CENTER = "CENTER"
		
		' A key preceded by this star is a commented-out entry. Several scans test for it so they
		' can fall back to a default option.
		StarSection = "*"

		'Question Sections
		AttachQuestion = ""
		' Both strings start empty and are only appended to by the attachable and setup scans
		' below, so each call rebuilds them from the file.
		SetupQuestion = ""

		'Open Post to Configure
		FileOpen(1, PostName, OpenMode.Input)	'Open File As File #1
		
		'***************************************Format Section*************************************
		'Force Numeric?
        Dim attriListIndex As Integer

		' Default before the scan, kept if no line equals key 4 followed by TRUE or FALSE. The
		' first matching line decides, because each branch leaves the loop.
		chkNumFormat(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		' Do Until checks EOF before every read, so an empty file leaves the default in place.
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(4) & T Then
				chkNumFormat(1).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(4) & F Then 
				chkNumFormat(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 

		' File number 1 must be closed before the next block opens the same number again; opening
		' a number that is still open raises an error.
		FileClose(1)
		'********************************************************************
		'Leading Zero in decimals?
		'********************************************************************
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Same pattern for key 5, defaulting to unchecked.
		chkNumFormat(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(5) & T Then
				chkNumFormat(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(5) & F Then 
				chkNumFormat(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 

		FileClose(1)
		'********************************************************************
		'Force decimals?
		'********************************************************************
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Same pattern for key 6, defaulting to unchecked.
		chkNumFormat(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(6) & T Then
				chkNumFormat(3).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(6) & F Then 
				chkNumFormat(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 

		FileClose(1)
		'***********************************************************************
		'Quadrant
		'Open Post to Configure
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' The five options form one choice. Key 7 followed by TRUE, NO181, NO360, FALSE or COORD
		' selects options 1 to 5 in that order. With no match, option 1 stays selected.
		optQuad(1).Checked = True
		optQuad(2).Checked = False
		optQuad(3).Checked = False
		optQuad(4).Checked = False
		optQuad(5).Checked = False
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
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
		
		'Close Post to Configure
		FileClose(1)
		'Space Betwn Words?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Unlike the number format boxes, this one defaults to checked, so a post without key 8
		' keeps the box on.
		chkSpaces.CheckState = System.Windows.Forms.CheckState.Checked
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(8) & T Then
				chkSpaces.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(8) & F Then 
				chkSpaces.CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 

		FileClose(1)
		'CENTER OR RADIAL ARCS?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' CENTER selects option 1 and RADIAL option 2. Without a match option 1 stays selected.
		optArc(1).Checked = True
		optArc(2).Checked = False
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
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

		FileClose(1)
		'Circular Metric?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Assigning the number 1 to Text relies on Option Strict Off converting it to the string
		' "1".
		cboMetric(1).Text = 1
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			' InStr returns the 1-based position of the key, or 0. With Option Strict Off any
			' nonzero position counts as True, so the key may sit anywhere in the line.
			If InStr(Section, PostActual(10)) Then
				' Only the last character is kept, so the value must be one digit. A line ending
				' in 12 would give "2".
				cboMetric(1).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 

		FileClose(1)
		'Vectors Metric?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Same pattern as the circular setting: keys 11, 12 and 13 fill cboGlobal 1, 2 and 3, each
		' defaulting to 1.
		cboGlobal(1).Text = 1
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If InStr(Section, PostActual(11)) Then
				cboGlobal(1).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 

		FileClose(1)
		'Euler Angles Metric?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		cboGlobal(2).Text = 1
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If InStr(Section, PostActual(12)) Then
				cboGlobal(2).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 

		FileClose(1)
		'Other Stuff Metric?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		cboGlobal(3).Text = 1
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If InStr(Section, PostActual(13)) Then
				cboGlobal(3).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 

		FileClose(1)
		'Integer mode?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Both integer mode boxes default to checked and are cleared only by an explicit FALSE
		' line for key 14 or 15.
		chkIntFormat(1).CheckState = System.Windows.Forms.CheckState.Checked
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(14) & T Then
				chkIntFormat(1).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(14) & F Then 
				chkIntFormat(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 

		FileClose(1)
		'At initialization
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		chkIntFormat(2).CheckState = System.Windows.Forms.CheckState.Checked
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(15) & T Then
				chkIntFormat(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			ElseIf Section = PostActual(15) & F Then 
				chkIntFormat(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
			End If
		Loop 

		FileClose(1)
		
#Region "Helical IPPS"
		'Helical
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Dummy records the result: "1" for TRUE, "0" for FALSE, and still empty when no line
		' matched.
		Dummy = ""
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(16) & T Then
				chkHelical.CheckState = System.Windows.Forms.CheckState.Checked
				Dummy = "1"
				Exit Do
			ElseIf Section = PostActual(16) & F Then 
				chkHelical.CheckState = System.Windows.Forms.CheckState.Unchecked
				Dummy = "0"
				Exit Do
			End If
		Loop 
		' No helical line was found. The box is cleared here because, unlike the other flags, it
		' got no default before the scan.
		If Dummy = "" Then
			chkHelical.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		FileClose(1)
#End Region
		
#Region "Multiax"
		'####################################################################
		'Multi-Axis Stuff
		'####################################################################
		
		chkMulti.CheckState = System.Windows.Forms.CheckState.Checked
		
		' The rotation and tilt inputs and the multi-axis frames start hidden. The 5-axis, X-axis
		' and Y-axis scans below show them when the post enables those modes.
		txtRotate(1).Visible = False
		lblRotation.Visible = False
		txtTilt(1).Visible = False
		lblTilt.Visible = False
		lblRotateTrailing.Visible = False
		txtRotate(2).Visible = False
		lblTiltTrailing.Visible = False
		txtTilt(2).Visible = False
		
		' Default word addresses, replaced later when the library's A and B blocks are read.
		txtRotate(1).Text = "B"
		txtTilt(1).Text = "A"
		txtRotate(2).Text = ""
		txtTilt(2).Text = ""
		fraMultiType(1).Visible = False
		
		fraMultiType(2).Visible = False
		optMulti(1).Visible = False
		optMulti(2).Visible = False
		optMulti(3).Visible = False
		optMulti(4).Visible = False
		optMulti(5).Visible = False
		
		'5 Axis?
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Option 1 is the default. Only key 17 followed by TRUE selects option 2, clears chkMulti
		' and shows both rotation and tilt inputs. A star-commented key 17 line, with either word,
		' keeps option 1.
		opt5Axis(1).Checked = True
		opt5Axis(2).Checked = False
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(17) & T Then
				
				opt5Axis(1).Checked = False
				opt5Axis(2).Checked = True
				chkMulti.CheckState = System.Windows.Forms.CheckState.Unchecked
				txtRotate(1).Visible = True
				lblRotation.Visible = True
				txtTilt(1).Visible = True
				lblTilt.Visible = True
				lblRotateTrailing.Visible = True
				txtRotate(2).Visible = True
				lblTiltTrailing.Visible = True
				txtTilt(2).Visible = True
				
				fraMultiType(1).Visible = True
				fraMultiType(2).Visible = True
				optMulti(1).Visible = True
				optMulti(2).Visible = True
				optMulti(3).Visible = True
				optMulti(4).Visible = True
				optMulti(5).Visible = True
				Exit Do
			ElseIf Section = PostActual(17) & F Then 
				
				opt5Axis(1).Checked = True
				opt5Axis(2).Checked = False
				Exit Do
			ElseIf Section = StarSection & PostActual(17) & T Then 
				
				opt5Axis(1).Checked = True
				opt5Axis(2).Checked = False
				Exit Do
			ElseIf Section = StarSection & PostActual(17) & F Then 
				opt5Axis(1).Checked = True
				opt5Axis(2).Checked = False
				Exit Do
				
			End If
		Loop 
		
		FileClose(1)
		
		
		'X-Axis Type
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' The X-axis choice defaults to option 1. It is scanned only when the 5-axis option is
		' off, so a 5-axis post just opens and closes the file here.
		optXAxis(1).Checked = True
		optXAxis(2).Checked = False
		optXAxis(3).Checked = False
		
		If opt5Axis(2).Checked = False Then
			
			Do Until EOF(1)
				Section = LineInput(1) 'Read a line into Question$
				
				If Section = PostActual(18) & F Then
					
					optXAxis(1).Checked = True
					optXAxis(2).Checked = False
					optXAxis(3).Checked = False
					Exit Do
				ElseIf Section = PostActual(18) & T Then 
					' TRUE and CENTER select options 2 and 3. Both show the rotation inputs and
					' multi-axis frames but leave the tilt inputs hidden.
					optXAxis(1).Checked = False
					optXAxis(2).Checked = True
					optXAxis(3).Checked = False
					
					chkMulti.CheckState = System.Windows.Forms.CheckState.Unchecked
					txtRotate(1).Visible = True
					lblRotation.Visible = True
					lblRotateTrailing.Visible = True
					txtRotate(2).Visible = True
					
					
					fraMultiType(1).Visible = True
					
					fraMultiType(2).Visible = True
					optMulti(1).Visible = True
					optMulti(2).Visible = True
					optMulti(3).Visible = True
					optMulti(4).Visible = True
					optMulti(5).Visible = True
					Exit Do
				ElseIf Section = PostActual(18) & CENTER Then 
					optXAxis(1).Checked = False
					optXAxis(2).Checked = False
					optXAxis(3).Checked = True
					
					chkMulti.CheckState = System.Windows.Forms.CheckState.Unchecked
					txtRotate(1).Visible = True
					lblRotation.Visible = True
					lblRotateTrailing.Visible = True
					txtRotate(2).Visible = True
					
					
					fraMultiType(1).Visible = True
					
					fraMultiType(2).Visible = True
					optMulti(1).Visible = True
					optMulti(2).Visible = True
					optMulti(3).Visible = True
					optMulti(4).Visible = True
					optMulti(5).Visible = True
					Exit Do
				ElseIf Section = StarSection & PostActual(18) & F Then 
					' A star-commented key 18 line selects option 1. With FALSE the loop
					' continues, so a later key 18 line can still decide; with TRUE or CENTER the
					' loop stops.
					optXAxis(1).Checked = True
					optXAxis(2).Checked = False
					optXAxis(3).Checked = False
					
				End If
				If Section = StarSection & PostActual(18) & T Then 
					optXAxis(1).Checked = True
					optXAxis(2).Checked = False
					optXAxis(3).Checked = False
					Exit Do
				ElseIf Section = StarSection & PostActual(18) & CENTER Then 
					optXAxis(1).Checked = True
					optXAxis(2).Checked = False
					optXAxis(3).Checked = False
					Exit Do
					
				End If
			Loop 
			
		End If
		FileClose(1)
		
		'Y-Axis Type
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		optYAxis(1).Checked = True
		optYAxis(2).Checked = False
		optYAxis(3).Checked = False
		
		' Runs only when neither the 5-axis option nor a rotary X-axis option was chosen. At most
		' one of the three axis scans can therefore show the rotation inputs.
		If opt5Axis(2).Checked = False And optXAxis(1).Checked = True Then
			
			Do Until EOF(1)
				Section = LineInput(1) 'Read a line into Question$
				
				If Section = PostActual(19) & F Then
					
					optYAxis(1).Checked = True
					optYAxis(2).Checked = False
					optYAxis(3).Checked = False
					Exit Do
				ElseIf Section = PostActual(19) & T Then 
					optYAxis(1).Checked = False
					optYAxis(2).Checked = True
					optYAxis(3).Checked = False
					
					chkMulti.CheckState = System.Windows.Forms.CheckState.Unchecked
					txtRotate(1).Visible = True
					lblRotation.Visible = True
					lblRotateTrailing.Visible = True
					txtRotate(2).Visible = True
					
					
					fraMultiType(1).Visible = True
					
					fraMultiType(2).Visible = True
					optMulti(1).Visible = True
					optMulti(2).Visible = True
					optMulti(3).Visible = True
					optMulti(4).Visible = True
					optMulti(5).Visible = True
					Exit Do
				ElseIf Section = PostActual(19) & CENTER Then 
					optYAxis(1).Checked = False
					optYAxis(2).Checked = False
					optYAxis(3).Checked = True
					
					chkMulti.CheckState = System.Windows.Forms.CheckState.Unchecked
					txtRotate(1).Visible = True
					lblRotation.Visible = True
					lblRotateTrailing.Visible = True
					txtRotate(2).Visible = True
					
					
					fraMultiType(1).Visible = True
					
					fraMultiType(2).Visible = True
					optMulti(1).Visible = True
					optMulti(2).Visible = True
					optMulti(3).Visible = True
					optMulti(4).Visible = True
					optMulti(5).Visible = True
					Exit Do
				ElseIf Section = StarSection & PostActual(19) & F Then 
					optYAxis(1).Checked = True
					optYAxis(2).Checked = False
					optYAxis(3).Checked = False
					
				End If
				If Section = StarSection & PostActual(19) & T Then 
					optYAxis(1).Checked = True
					optYAxis(2).Checked = False
					optYAxis(3).Checked = False
					Exit Do
				ElseIf Section = StarSection & PostActual(19) & CENTER Then 
					optYAxis(1).Checked = True
					optYAxis(2).Checked = False
					optYAxis(3).Checked = False
					Exit Do
					
				End If
			Loop 
			
			
		End If
		FileClose(1)
#End Region
		
		'######################################################################
		'Max Line Number
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Default 100, restored after the loop if the extracted text turns out empty.
		txtMaxLine.Text = "100"
		
		Do Until EOF(1)
			Section = LineInput(1) 'Read a line into Question$
			
			If InStr(Section, PostActual(20)) Then
				' Takes up to three characters from position 15. A 17-character line gives
				' characters 15 to 17. A line of 14 or fewer characters gives an empty string,
				' which the check after the loop turns back into 100.
				txtMaxLine.Text = Mid(Section, 15, 3)
				Exit Do
			End If
		Loop 
		
		'Close Post to Configure
		If txtMaxLine.Text = "" Then
			txtMaxLine.Text = "100"
		End If
		FileClose(1)
		
		
		
		'######################################################################
		'Macro Call?
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Macro call defaults to option 2. Key 21 followed by YES selects option 1, and followed
		' by NO keeps option 2.
		optMacroCall(1).Checked = False
		optMacroCall(2).Checked = True
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(21) & y Then
				
				optMacroCall(1).Checked = True
				optMacroCall(2).Checked = False
				Exit Do
				
			ElseIf Section = PostActual(21) & n Then 
				
				optMacroCall(1).Checked = False
				optMacroCall(2).Checked = True
				Exit Do
				
			ElseIf StarSection & Section = PostActual(21) & y Then 
				
				optMacroCall(1).Checked = False
				optMacroCall(2).Checked = True
				Exit Do
				
			ElseIf StarSection & Section = PostActual(21) & n Then 
				
				optMacroCall(1).Checked = False
				optMacroCall(2).Checked = True
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		
		'######################################################################
		'MacroCall Rotate Retract
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Keys 22, 23 and 24 drive chkMacroRotate 1 to 3 the same way. TRUE checks the box, FALSE
		' clears it, the star branches also clear it, and the default is cleared.
		chkMacroRotate(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(22) & F Then
				
				chkMacroRotate(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			ElseIf Section = PostActual(22) & T Then 
				
				chkMacroRotate(1).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
				
			ElseIf StarSection & Section = PostActual(22) & F Then 
				
				chkMacroRotate(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			ElseIf StarSection & Section = PostActual(22) & T Then 
				
				chkMacroRotate(1).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		
		'######################################################################
		'MacroCall Cycle
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		chkMacroRotate(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(23) & F Then
				
				chkMacroRotate(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			ElseIf Section = PostActual(23) & T Then 
				
				chkMacroRotate(2).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
				
			ElseIf StarSection & Section = PostActual(23) & F Then 
				
				chkMacroRotate(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			ElseIf StarSection & Section = PostActual(23) & T Then 
				
				chkMacroRotate(2).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		
		'######################################################################
		'MacroCall CallX MacroCall Y
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		chkMacroRotate(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'Read a line into Question$
			
			If Section = PostActual(24) & F Then
				
				chkMacroRotate(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			ElseIf Section = PostActual(24) & T Then 
				
				chkMacroRotate(3).CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
				
			ElseIf StarSection & Section = PostActual(24) & F Then 
				
				chkMacroRotate(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			ElseIf StarSection & Section = PostActual(24) & T Then 
				
				chkMacroRotate(3).CheckState = System.Windows.Forms.CheckState.Unchecked
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		
		'######################################################################
		'Machine Name
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Default machine name, kept when the key is missing and restored if the extracted value
		' is empty.
		txtMachineName.Text = "MORI SEIKI"
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'Read a line into Question$
			
			
			' The value is not on the key's own line but on the sixth line after it. If the file
			' ends within those six lines, LineInput raises an end-of-file error.
			If Section = PostActual(25) Then
				
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				' Len minus 13 characters from position 14 is the rest of the line; a 20-character
				' line gives 7 characters. A line shorter than 13 characters gives a negative
				' length, which Mid rejects with an exception.
				CharCount = Len(Section) - 13
				txtMachineName.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		If txtMachineName.Text = "" Then
			txtMachineName.Text = "MORI SEIKI"
		End If
		FileClose(1)
		
		
		'######################################################################
		'Controller
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Same six-line layout as the machine name, with key 26 and its own default.
		txtController.Text = "ZENRONEX 6M"
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'Read a line into Question$
			
			
			If Section = PostActual(26) Then
				
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				CharCount = Len(Section) - 13
				txtController.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		If txtController.Text = "" Then
			txtController.Text = "ZENRONEX 6M"
		End If
		FileClose(1)
		
		'######################################################################
		'Mill Home
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Same six-line layout with key 27, default "20".
		txtMillHome.Text = "20"
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'Read a line into Question$
			
			
			If Section = PostActual(27) Then
				
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				Section = LineInput(1) 'Read a line 
				CharCount = Len(Section) - 13
				txtMillHome.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		If txtMillHome.Text = "" Then
			txtMillHome.Text = "20"
		End If
		FileClose(1)
		
		
		
		'######################################################################
		'TRAVERSE SPEED
		'######################################################################
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Same six-line layout with key 28, default "250".
		txtTraverse.Text = "250"
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'READ A LINE
			
			
			If Section = PostActual(28) Then
				
				Section = LineInput(1) 'READ A LINE
				Section = LineInput(1) 'READ A LINE
				Section = LineInput(1) 'READ A LINE
				Section = LineInput(1) 'READ A LINE
				Section = LineInput(1) 'READ A LINE
				Section = LineInput(1) 'READ A LINE
				CharCount = Len(Section) - 13
				txtTraverse.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		If txtTraverse.Text = "" Then
			txtTraverse.Text = "250"
		End If
		FileClose(1)
		
		'######################################################################
		'Library
		'######################################################################
		Dim LibPath As String
		' LibPath ends up holding the full library path that the tool-address reads open later.
		' LibDrive is declared Object but only ever holds a character count.
		Dim LibFile As String
		Dim LibDrive As Object
        Dim I As Integer
        Dim LenCount As Short
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Library stays empty unless a usable library line is found; an empty Library triggers the
		' default after the loop.
		Library = ""
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'READ A LINE
			
			
			' A library line that ends in VELVITRA_PROBE.LIB is passed over: the next line is
			' read in its place and tested below. The test is on exactly the last 18 characters,
			' in upper case.
			If InStr(Section, PostActual(29)) Then
				
				LenCount = Len(Section)
				
				If VB.Right(Section, 18) = "VELVITRA_PROBE.LIB" Then
					Section = LineInput(1) 'READ A LINE
				End If
				
			End If
			
			
			If InStr(Section, PostActual(29)) Then
				
				' A line starting with a star is a commented-out library entry. It is skipped, and
				' the scan moves on to the next line.
				If Not VB.Left(Section, 1) = "*" Then
					
					LenCount = Len(PostName)
					LibPath = PostName
					
					
					' Trims PostName one character at a time from the right until it ends in a
					' backslash, leaving its folder. For "C:\posts\abc.pst" (16 characters) the
					' result is "C:\posts\" (9 characters). With no backslash, the loop empties
					' the string.
					For I = 1 To LenCount
						If VB.Right(LibPath, 1) = "\" Then
							Exit For
						End If
						LibPath = VB.Left(LibPath, LenCount - I)
					Next I
					
					
					LenCount = Len(PostName)
					' LibDrive becomes the length of the post's file name without its folder: 16 -
					' 9 = 7 in the example. That many characters are taken from the end of the
					' library line as LibFile and appended to the post's folder.
					LibDrive = Len(LibPath)
					LibDrive = LenCount - LibDrive
					FileName = LibPath
					LenCount = Len(FileName) + 9
					CharCount = Len(Section)
					LibFile = VB.Right(Section, LibDrive)
					Library = "*-----------------------------------" & vbNewLine
					' Library is a separator line followed by a :LIBRARY= directive naming the
					' full path. txtLibrary shows only the file part.
					Library = Library & ":LIBRARY=" & FileName & LibFile & vbNewLine
					txtLibrary.Text = LibFile
					
					LibPath = FileName & LibFile
					
					Exit Do
				End If
			End If
			
		Loop 
		
		' No usable library line was found, so a fixed default directive is used. Here txtLibrary
		' shows the whole directive rather than a file name.
		If Library = "" Then
			Library = "*-----------------------------------" & vbNewLine
			Library = Library & ":LIBRARY=ZENRONEX6M.LIB" & vbNewLine
			txtLibrary.Text = ":LIBRARY=ZENRONEX6M.LIB"
		End If
		
		FileClose(1)
		FileClose(1)
		
		
		'**************************************************************************************
		'**************************************************************************************
		'Programmed Stop
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' Programmed and optional stop are presence flags: the exact key line checks the box.
		' There is no TRUE or FALSE suffix.
		chkProStop.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'READ A LINE
			
			
			If Section = PostActual(30) Then
				
				chkProStop.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
				
			End If
			
		Loop 
		
		
		FileClose(1)
		'**************************************************************************************
		'**************************************************************************************
		'Optional Stop
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		chkOptStop.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'READ A LINE
			
			If Section = PostActual(31) Then
				
				chkOptStop.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)

        Dim multiaxang As Short


#Region "Stuff for the attachable question"

		'**************************************************************************************
		'LOADING ATTACHABLE SECTION
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		' Finds the attachable attribute block. Each attribute list line not in IgnoredAttach is
		' copied into AttachQuestion together with the definition line after it, up to :ATTREND.
		Do Until EOF(1)
			
			Section = LineInput(1)
			If Section = ":ATTRNAME=attachable" Then
				Do
					' multiaxang serves as a keep flag here: 1 means the current list line is
					' copied.
					multiaxang = 0
					Section = LineInput(1)
					If Section = ":ATTREND" Then
						Exit Do
					ElseIf Mid(Section, 2, 9) = "ATTRLIST=" Then
						multiaxang = 1
						
						attriListIndex = 0
						' Only entries 0 and 1 of IgnoredAttach are checked. An exact match of the
						' whole line drops it.
						Do While attriListIndex <= 1
							If Section = IgnoredAttach(attriListIndex) Then
								multiaxang = 0
								Exit Do
							End If
							attriListIndex = attriListIndex + 1
						Loop 
						
						If multiaxang = 1 Then
							AttachQuestion = AttachQuestion & Section & vbNewLine
							' The line after a kept list line is always read here and copied only
							' if it is a definition. The outer loop then continues from the line
							' after it.
							Section = LineInput(1)
							If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
								AttachQuestion = AttachQuestion & Section & vbNewLine
							End If
						End If
						
					End If
				Loop 
				' Only the first attachable block in the file is used.
				Exit Do
			End If
		Loop 

		FileClose(1)
#End Region

#Region "Stuff for setup question"

		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'pro_num  CHECK BOX  TEXT BOX
			chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked
			' The defaults are reapplied before every line read. The controls therefore end with
			' either the matching value or unchecked and "0" when the key is absent.
			txtSetupProDefault.Text = "0"
			Section = LineInput(1)
			' In these setup blocks the value is on the line directly after the key, from
			' character 14 on, unlike the six-line layout used above.
			If Section = PostActual(32) Then
				
				chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtSetupProDefault.Text = Mid(Section, 14, CharCount)
				
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'txtProName CHECK BOX TEXT BOX
			chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtProName.Text = "0"
			Section = LineInput(1)
			' The setup keys use PostActual indexes 32 to 40, then 169 to 179, in steps of two.
			If Section = PostActual(34) Then
				
				chkProName.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtProName.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			' MATERIAL NUMBER TEXT BOX AND CHECK BOX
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
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'THICKNESS TEXT BOX AND CHECKBOX
			chkSetupThick.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtSetupThickDefault.Text = "0"
			Section = LineInput(1)
			
			If Section = PostActual(38) Then
				
				chkSetupThick.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtSetupThickDefault.Text = Mid(Section, 14, CharCount)
				
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'COORD TEXT BOX AND CHECK BOX
			chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtCoord.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(40) Then
				
				chkCoord.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtCoord.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'PARTNUMBER TEXT BOX CHECK BOX
			chkPartNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtPartNumber.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(169) Then
				
				chkPartNumber.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtPartNumber.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'PART NAME TEXT BOX AND CHECK BOX
			
			chkPartName.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtPartName.Text = "0"
			Section = LineInput(1)
			
			If Section = PostActual(171) Then
				
				chkPartName.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtPartName.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'CUSTOMER TEXT BOX CHECK BOX BOX
			chkCustomerName.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtCustomerName.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(173) Then
				
				chkCustomerName.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtCustomerName.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			' PROGRAMMER TEXT BOX AND CHECK BOX
			chkProgrammer.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtProgrammer.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(175) Then
				
				chkProgrammer.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtProgrammer.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 

		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			'OPERATION NUMBER TEXT BOX AND CHECK BOX

			chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtOperationNumber.Text = "0"
			Section = LineInput(1)

			If Section = PostActual(177) Then
				
				chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtOperationNumber.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		
		Do Until EOF(1)
			'********************************************************************
			' DATE TEXT BOX AND CHECK BOX
			chkDate.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtDate.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(179) Then
				
				chkDate.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtDate.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'Open post
		
		Do Until EOF(1)
			'********************************************************************
			'XMIN TEXT BOX AND CHECK BOX
			chkMinMax(1).CheckState = System.Windows.Forms.CheckState.Unchecked
			txtXMin.Text = "0"
			Section = LineInput(1)
			' VelvitraExtraSetup(0) to (5) hold, in order, the X min, X max, Y min, Y max, Z min
			' and Z max keys.
			If Section = VelvitraExtraSetup(0) Then
				
				chkMinMax(1).CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtXMin.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'Open post
		
		Do Until EOF(1)
			'********************************************************************
			' XMAX TEXT BOX AND CHECK BOX
			chkMinMax(2).CheckState = System.Windows.Forms.CheckState.Unchecked
			txtXMax.Text = "0"
			Section = LineInput(1)
			If Section = VelvitraExtraSetup(1) Then
				
				chkMinMax(2).CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtXMax.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'Open post
		
		Do Until EOF(1)
			'********************************************************************
			'YMIN TEXT BOX AND CHECK BOX
			chkMinMax(3).CheckState = System.Windows.Forms.CheckState.Unchecked
			txtYMin.Text = "0"
			Section = LineInput(1)
			If Section = VelvitraExtraSetup(2) Then
				
				chkMinMax(3).CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtYMin.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'Open post
		
		Do Until EOF(1)
			'********************************************************************
			'YMAX TEXT BOX AND CHECK BOX
			
			chkMinMax(4).CheckState = System.Windows.Forms.CheckState.Unchecked
			txtYMax.Text = "0"
			Section = LineInput(1)

			If Section = VelvitraExtraSetup(3) Then
				
				chkMinMax(4).CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtYMax.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'Open post
		
		Do Until EOF(1)
			'********************************************************************
			' ZMIN TEXT BOX AND CHECK BOX
			
			chkMinMax(5).CheckState = System.Windows.Forms.CheckState.Unchecked
			txtZMin.Text = "0"
			Section = LineInput(1)
			
			If Section = VelvitraExtraSetup(4) Then
				
				chkMinMax(5).CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtZMin.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'Open post
		
		Do Until EOF(1)
			'********************************************************************
			'  ZMAX TEXT BOX AND CHECK BOX
			chkMinMax(6).CheckState = System.Windows.Forms.CheckState.Unchecked
			txtZMax.Text = "0"
			Section = LineInput(1)
			If Section = VelvitraExtraSetup(5) Then
				
				chkMinMax(6).CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtZMax.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, PostName, OpenMode.Input) 'Open post
		
		Do Until EOF(1)
			'********************************************************************
			' REVISION TEXT BOX CHECK BOX
			chkRevision.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtRevision.Text = "0"
			Section = LineInput(1)
			' Revision is matched against a literal key line rather than a table entry.
			If Section = ":ATTRLIST=revision" Then
				
				chkRevision.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtRevision.Text = Mid(Section, 14, CharCount)
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		
#End Region

#Region "setup"

		' Same filter as the attachable block, applied to the setup attribute block with
		' IgnoredSetup entries 0 to 17, and building SetupQuestion.
		FileOpen(1, PostName, OpenMode.Input) 'open post
		
		Do Until EOF(1)
			
			Section = LineInput(1)
			If Section = ":ATTRNAME=setup" Then
				Do
					
					multiaxang = 0
					Section = LineInput(1)
					If Section = ":ATTREND" Then
						Exit Do
					ElseIf Mid(Section, 2, 9) = "ATTRLIST=" Then
						multiaxang = 1
						
						attriListIndex = 0
						Do While attriListIndex <= 17
							If Section = IgnoredSetup(attriListIndex) Then
								multiaxang = 0
								Exit Do
							End If
							attriListIndex = attriListIndex + 1
						Loop 
						
						If multiaxang = 1 Then
							SetupQuestion = SetupQuestion & Section & vbNewLine
							Section = LineInput(1)
							If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
								SetupQuestion = SetupQuestion & Section & vbNewLine
							End If
						End If
						
					End If
				Loop 
				Exit Do
			End If
		Loop 
		
		FileClose(1)
#End Region

#Region "Tool"

		Dim HeidTool As String
		
		' Include files are expected in a millsrc folder beside the application's executable.
		ToolFilePath = My.Application.Info.DirectoryPath & "\millsrc\"
		
		FileOpen(1, PostName, OpenMode.Input) 'open post
		
		Do Until EOF(1)
			
			Section = LineInput(1)
			
			' Each active :INCLUDE= line rewrites ToolFile and sets ToolNumber to T32, whatever
			' the line names. GENERAL.T32 and MILL.T32 both map to MILL.T32 and stop the scan. Any
			' other include maps to MILL. plus the line's last three characters and the scan
			' continues, so the last such line wins. A line ending in "T16" gives MILL.T16.
			If InStr(Section, ":INCLUDE=") Then
				
				If Not VB.Left(Section, 1) = "*" Then
					Dummy = Section
					ToolNumber = "T32"
					If InStr(Dummy, "GENERAL.T32") Then
						ToolFile = "*-----------------------------------" & vbNewLine
						ToolFile = ToolFile & ":INCLUDE=" & ToolFilePath & "MILL.T32" & vbNewLine
						Exit Do
					ElseIf InStr(Dummy, "MILL.T32") Then 
						ToolFile = "*-----------------------------------" & vbNewLine
						ToolFile = ToolFile & ":INCLUDE=" & ToolFilePath & "MILL.T32" & vbNewLine
						Exit Do
					Else
						ToolFile = "*-----------------------------------" & vbNewLine
						ToolFile = ToolFile & ":INCLUDE=" & ToolFilePath & "MILL." & VB.Right(Section, 3) & vbNewLine
					End If
				End If
			End If
			
		Loop 
		
		FileClose(1)
		
		Dummy = ""
		HeidTool = ""
		' Opens the library path set by the library scan, so that scan must have run first.
		FileOpen(1, LibPath, OpenMode.Input) 'open post
		
		Do Until EOF(1)
			
			Dummy = LineInput(1)
			
			If Dummy = ":ATTRNAME=A" Then
				
				' Reads at most ten lines of the A block, stopping early at :ATTREND. The before
				' and after word addresses go into the tilt text boxes.
				For I = 1 To 10
					Dummy = LineInput(1)
					If Dummy = ":ATTREND" Then
						Exit For
					End If
					If VB.Left(Dummy, 17) = ":WORD_ADDRESS_BEF" Then
						LenCount = Len(Dummy)
						' Keeps everything after the first 19 characters; a 22-character line
						' gives its last 3 characters.
						txtTilt(1).Text = VB.Right(Dummy, LenCount - 19)
					End If
					If VB.Left(Dummy, 17) = ":WORD_ADDRESS_AFT" Then
						LenCount = Len(Dummy)
						txtTilt(2).Text = VB.Right(Dummy, LenCount - 19)
					End If
				Next I
				
			End If
			
			
			If EOF(1) Then
				Exit Do
			End If
			
		Loop 
		
		FileClose(1)
		FileOpen(1, LibPath, OpenMode.Input) 'open post
		
		Do Until EOF(1)
			
			Dummy = LineInput(1)
			
			If Dummy = ":ATTRNAME=B" Then
				
				' The B block is read the same way into the rotation text boxes, replacing the
				' default "B".
				For I = 1 To 10
					Dummy = LineInput(1)
					If Dummy = ":ATTREND" Then
						Exit For
					End If
					If VB.Left(Dummy, 17) = ":WORD_ADDRESS_BEF" Then
						LenCount = Len(Dummy)
						txtRotate(1).Text = VB.Right(Dummy, LenCount - 19)
					End If
					If VB.Left(Dummy, 17) = ":WORD_ADDRESS_AFT" Then
						LenCount = Len(Dummy)
						txtRotate(2).Text = VB.Right(Dummy, LenCount - 19)
					End If
				Next I
				
			End If
			
			
			If EOF(1) Then
				Exit Do
			End If
			
		Loop 
		
		FileClose(1)
#End Region

#Region "Library?"

		FileOpen(1, PostName, OpenMode.Input) 'OPEN post.
		' The probing controls start disabled and unchecked. Only the exact line
		' :ALLOW_PROBING=TRUE enables and checks them.
		chkProbe.CheckState = System.Windows.Forms.CheckState.Unchecked
		fraProbe.Enabled = False
		optProbing.Enabled = False
		
		Do Until EOF(1)
			
			Section = LineInput(1) 'READ A LINE
			
			If Section = ":ALLOW_PROBING=TRUE" Then
				
				fraProbe.Enabled = True
				chkProbe.Checked = True
				optProbing.Enabled = True
				
				Exit Do
				
			End If
			
		Loop 

		FileClose(1)
#End Region

		' Exit Sub keeps normal completion from falling through into the code under TheEnd.
		Exit Sub
TheEnd: 
		' Shows Msg1 with the title Msg11. Resume Next then continues with the statement after the
		' one that raised the error being handled.
		MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
		Resume Next
	End Sub
#End Region 
End Class
