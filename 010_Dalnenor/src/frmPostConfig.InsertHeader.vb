' Loads the settings stored in the post file named by PostName into this form's controls, and
' builds several text blocks from that file. Almost every setting gets its own pass through the
' file. Each pass sets a default, opens the file on number 1, reads lines until a key line
' matches, sets the control, exits and closes the file. So each setting is independent of the
' others, and its default stands when its key is absent. Besides the controls, the method fills
' the fields Library, ToolFile, AttachQuestion and SetupQuestion. At the end it opens the library
' file named on the :LIBRARY line to read the rotary axis letters, so the library pass must run
' before those two passes.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	
	
	''' <summary>
	''' Needs PostName to name a readable file before the call. No error handler is active until the
	''' last two passes, so a missing post file or a read past its end raises an error in the
	''' caller.
	''' </summary>
	Sub InsertHeader()
		
		Dim RowCount As Integer
		Dim TempCount As Integer
		Dim XX As Integer
		' AttachValid and SetupValid are 0/1 flags: 1 keeps the current ATTRLIST line and 0 drops
		' it, either because it matched an ignored entry or because it is not an ATTRLIST line.
		Dim AttachValid As Short
		Dim SetupValid As Short
		' HoldFolder starts empty. The library pass first cuts it to the post's folder and then
		' sets it to the full library path. The final two passes open whatever it holds at that
		' point.
		Dim HoldFolder As String = ""
		Dim TempFileName As String
		Dim TempString As String
		Dim _Library As String
		Dim ToolPath As String
		Dim TempLength As Short
		Dim Start As Integer
		
		' These calls run first because every later scan compares lines against PostActual
		' entries, and the attachable and setup scans check IgnoredAttach and IgnoredSetup.
		LoadPostActual()
		LoadSectionActual()
		
		Ignored_Sections()
		Ignored_Attachable()
		Ignored_Setup()
		' The suffix fields are set here because every comparison below appends one of them to a
		' key. For example, the first pass looks for the line PostActual(4) & "TRUE".
		T = "TRUE"
		F = "FALSE"
		y = "YES"
		n = "NO"
		NO181 = "NO181"
		NO360 = "NO360"
		COORD = "COORD"
		RADIAL = "RADIAL"
		CENTER = "CENTER"
		StarSection = "*"
		' These two fields are cleared because the attachable and setup scans near the end only
		' append to them, so leftovers from an earlier call would otherwise be kept.
		AttachQuestion = ""
		SetupQuestion = ""
		
		' Each pass matches a whole line exactly, and only the first matching line counts because
		' of Exit Do. A line with extra spaces or a leading '*' does not match, so the default set
		' before the loop stays.
		FileOpen(1, PostName, OpenMode.Input)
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
		FileClose(1)
		
		' The second and third number-format boxes follow the same TRUE/FALSE rule. Each has its
		' own PostActual key and defaults to unchecked.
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
		FileClose(1)
		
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
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' This is a five-way choice. The suffix TRUE selects option 1, NO181 option 2, NO360
		' option 3, FALSE option 4 and COORD option 5. Any other suffix, or a missing key, leaves
		' option 1 selected.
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
		FileClose(1)
		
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
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkNoSetFile.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			' The literal keys from here on are tested only for TRUE. A FALSE line or any other
			' text leaves the box at its default, unchecked.
			If Section = ":NO_SET_FILE=" & T Then
				chkNoSetFile.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		'end 2nd page
		
		'3rd page
		FileOpen(1, PostName, OpenMode.Input)
		chkMill3AxisOnly.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":MILL_3AXIS_ONLY=" & T Then
				chkMill3AxisOnly.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkGenericPost.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":GENERIC_POST=" & T Then
				chkGenericPost.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkLengthDiameterOffsets.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":LENGTH_DIAM_OFFSET_FROM_TOOL=" & T Then
				chkLengthDiameterOffsets.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkLongCodeDrilling.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ALLOW_LONG_CODE_DRILLING_CYCLES=" & T Then
				chkLongCodeDrilling.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
        ' Every gun-drilling control starts disabled and the coolant field is reset to 0. The
        ' ALLOW_GUN_DRILLING line enables the frame, checks the long-code box and enables only the
        ' canned-cycle box. The other chkGun boxes are not enabled anywhere in this method.
        fraGunDrilling.Enabled = False
		chkLongCodeGunDrilling.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGunDrillingCannedCycles.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkGunDrillingCannedCycles.Enabled = False
		chkGunCannedCycle.Enabled = False
		chkGunAbsInc.Enabled = False
		chkGunWorkCoord.Enabled = False
		chkGunCoolant.Enabled = False
		chkGunXToolChangePos.Enabled = False
		chkGunYToolChangePos.Enabled = False
		GunDrillingCoolant = 0
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ALLOW_GUN_DRILLING=" & T Then
                fraGunDrilling.Enabled = True
				chkLongCodeGunDrilling.CheckState = System.Windows.Forms.CheckState.Checked
				chkGunDrillingCannedCycles.Enabled = True
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' This pass runs whether or not gun drilling was allowed. A canned-cycle TRUE line alone
		' therefore still enables the frame and chkGunCannedCycle.
		chkGunDrillingCannedCycles.CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ALLOW_GUN_DRILLING_CANNED_CYCLE=" & T Then
                fraGunDrilling.Enabled = True
				chkGunDrillingCannedCycles.CheckState = System.Windows.Forms.CheckState.Checked
				chkGunCannedCycle.Enabled = True
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		chkWorldCoordinates.CheckState = System.Windows.Forms.CheckState.Unchecked
		' The head-length text is forced to "0" both by default and when world positioning is on,
		' so any earlier value is dropped on every load.
		fraHeadLength.Enabled = False
		txtHeadLength.Text = "0"
		chkHeadLength.CheckState = System.Windows.Forms.CheckState.Unchecked
		optWorldCoordinates.Enabled = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":WORLD_POSITIONING=" & T Then
				fraHeadLength.Enabled = True
				txtHeadLength.Text = "0"
				chkHeadLength.CheckState = System.Windows.Forms.CheckState.Checked
				chkWorldCoordinates.CheckState = System.Windows.Forms.CheckState.Checked
				optWorldCoordinates.Enabled = True
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' Probing is off by default: the frame and its option are disabled until the ALLOW_PROBING
		' TRUE line is found.
		chkProbe.CheckState = System.Windows.Forms.CheckState.Unchecked
		fraProbe.Enabled = False
		optProbing.Enabled = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ALLOW_PROBING=" & T Then
				fraProbe.Enabled = True
				chkProbe.CheckState = System.Windows.Forms.CheckState.Checked
				optProbing.Enabled = True
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The cylindrical box and its option start disabled, so the user can only change them when
		' the post file already enables cylindrical milling.
		chkCylindrical.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkCylindrical.Enabled = False
		optCylindrical.Enabled = False
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":MILL_OD_CYLINDRICAL=" & T Then
				chkCylindrical.CheckState = System.Windows.Forms.CheckState.Checked
				chkCylindrical.Enabled = True
				optCylindrical.Enabled = True
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		'end 3rd page
		FileOpen(1, PostName, OpenMode.Input)
		' For the arc format, CENTER selects option 1 and RADIAL selects option 2. Any other
		' suffix, or a missing key, leaves option 1.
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
		FileClose(1)

		FileOpen(1, PostName, OpenMode.Input)
		' Under Option Strict Off the integer 1 becomes the text "1". InStr is nonzero when the
		' key appears anywhere in the line, so a remarked line or one with extra text also
		' matches. The setting is the line's last character: a line ending "=3" gives "3", and a
		' value of 12 would give only "2".
		cboMetric(1).Text = 1
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(10)) Then
				cboMetric(1).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' The three global settings use the same last-character rule, each from its own PostActual
		' key and each defaulting to 1.
		cboGlobal(1).Text = 1
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(11)) Then
				cboGlobal(1).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		cboGlobal(2).Text = 1
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(12)) Then
				cboGlobal(2).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		cboGlobal(3).Text = 1
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(13)) Then
				cboGlobal(3).Text = VB.Right(Section, 1)
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' Both integer-format boxes default to checked, so only an explicit FALSE line clears
		' them.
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
		FileClose(1)
		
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
		FileClose(1)
		
		'Multiaxis
		fra5AxisMultiaxis.Enabled = False
		' These are the multiaxis defaults. Every axis control is shown but disabled. The rotation
		' and tilt letters fall back to B and A with empty trailing text, and the lock,
		' preposition and multiaxis boxes are unchecked. The five passes below only enable or
		' check controls, except that the 5-axis support pass unchecks the 4-axis multiaxis box,
		' so the order of the passes decides the final state.
		fraMultiType(1).Visible = True
		fraMultiType(2).Visible = True
		txtRotation.Visible = True
		lblRotation.Visible = True
		txtTilt.Visible = True
		lblTilt.Visible = True
		lblRotateTrailing.Visible = True
		txtRotateTrailing.Visible = True
		lblTiltTrailing.Visible = True
		txtTiltTrailing.Visible = True
		fraMultiType(1).Enabled = False
		fraMultiType(2).Enabled = False
		txtRotation.Enabled = False
		lblRotation.Enabled = False
		txtTilt.Enabled = False
		lblTilt.Enabled = False
		lblRotateTrailing.Enabled = False
		txtRotateTrailing.Enabled = False
		lblTiltTrailing.Enabled = False
		txtTiltTrailing.Enabled = False
		txtRotation.Text = "B"
		txtTilt.Text = "A"
		txtRotateTrailing.Text = ""
		txtTiltTrailing.Text = ""
		chk4thLock.CheckState = System.Windows.Forms.CheckState.Unchecked
		chk4thLock.Enabled = False
		txt4thLock.Enabled = False
		lbl4thLock.Enabled = False
		txt4thUnlock.Enabled = False
		lbl4thUnlock.Enabled = False
		chk4AxisPreposition.Enabled = True
		chk4AxisPreposition.CheckState = System.Windows.Forms.CheckState.Unchecked
		chk4AxisMultiaxis.Enabled = True
		chk4AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		chk5thLock.CheckState = System.Windows.Forms.CheckState.Unchecked
		chk5thLock.Enabled = False
		txt5thLock.Enabled = False
		lbl5thLock.Enabled = False
		txt5thUnlock.Enabled = False
		lbl5thUnlock.Enabled = False
		chk5AxisPreposition.Enabled = True
		chk5AxisPreposition.CheckState = System.Windows.Forms.CheckState.Unchecked
		chk5AxisMultiaxis.Enabled = True
		chk5AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Unchecked
		
		chkReverseFeedrate.CheckState = System.Windows.Forms.CheckState.Unchecked
		chkReverseFeedrate.Enabled = False
		cmdKinFile.Enabled = False
		
		
		FileOpen(1, PostName, OpenMode.Input)
		' This pass sets no defaults of its own; the block above supplies them. A USING_4TH_AXIS
		' YES line enables the rotation controls and the feed-rate box, and checks 4-axis
		' prepositioning. It also disables chk5AxisMultiaxis, which only the
		' 5AXIS_MULTIAXIS_SUPPORT pass enables again.
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":C: USING_4TH_AXIS=" & y Then
				fra5AxisMultiaxis.Enabled = True
				chk4AxisMultiaxis.Enabled = True
				chk5AxisMultiaxis.Enabled = False
				fraMultiType(1).Enabled = True
				fraMultiType(2).Enabled = True
				optMulti(1).Enabled = True
				optMulti(2).Enabled = True
				optMulti(3).Enabled = True
				optMulti(4).Enabled = True
				optMulti(5).Enabled = True
				txtRotation.Enabled = True
				lblRotation.Enabled = True
				lblRotateTrailing.Enabled = True
				txtRotateTrailing.Enabled = True
				chk4AxisPreposition.Enabled = True
				chk4AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
				chk4thLock.Enabled = True
                chkReverseFeedrate.Enabled = True
                Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
            ' A USING_5TH_AXIS YES line enables both the rotation and tilt fields and both lock
            ' boxes, and checks 5-axis prepositioning. It leaves chk5AxisMultiaxis alone, so after
            ' a 4th-axis line that box stays disabled here.
            If Section = ":C: USING_5TH_AXIS=" & y Then
                fra5AxisMultiaxis.Enabled = True
                chk4AxisMultiaxis.Enabled = True
                fraMultiType(1).Enabled = True
                fraMultiType(2).Enabled = True
                optMulti(1).Enabled = True
                optMulti(2).Enabled = True
                optMulti(3).Enabled = True
                optMulti(4).Enabled = True
                optMulti(5).Enabled = True
                txtRotation.Enabled = True
                lblRotation.Enabled = True
                lblRotateTrailing.Enabled = True
                txtRotateTrailing.Enabled = True
                txtTilt.Enabled = True
                lblTilt.Enabled = True
                lblTiltTrailing.Enabled = True
                txtTiltTrailing.Enabled = True
                chk4thLock.Enabled = True
                chk5thLock.Enabled = True
                chk5AxisPreposition.Enabled = True
                chk5AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
                chk5thLock.Enabled = True
                chkReverseFeedrate.Enabled = True
                Exit Do
            End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			' The lock and unlock text fields are enabled only by these two lock lines. An axis
			' pass may already have enabled chk4thLock, but the box is checked only here.
			If Section = ":C: USING_4TH_AXIS_LOCK=" & y Then
				txt4thLock.Enabled = True
				lbl4thLock.Enabled = True
				txt4thUnlock.Enabled = True
				lbl4thUnlock.Enabled = True
				chk4thLock.Enabled = True
				chk4thLock.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":C: USING_5TH_AXIS_LOCK=" & y Then
				chk5thLock.Enabled = True
				txt5thLock.Enabled = True
				lbl5thLock.Enabled = True
				txt5thUnlock.Enabled = True
				lbl5thUnlock.Enabled = True
				chk5thLock.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			' Multiaxis support for the 4th axis checks the 4-axis multiaxis box and is the pass
			' that enables the kinematics button.
			If Section = ":C: 4AXIS_MULTIAXIS_SUPPORT=" & y Then
				fraMultiType(1).Enabled = True
				fraMultiType(2).Enabled = True
				optMulti(1).Enabled = True
				optMulti(2).Enabled = True
				optMulti(3).Enabled = True
				optMulti(4).Enabled = True
				optMulti(5).Enabled = True
				txtRotation.Enabled = True
				lblRotation.Enabled = True
				lblRotateTrailing.Enabled = True
				txtRotateTrailing.Enabled = True
				chk4AxisPreposition.Enabled = True
				chk4AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
				chk4thLock.Enabled = True
				chk4AxisMultiaxis.Enabled = True
				chk4AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Checked
				cmdKinFile.Enabled = True
                chkReverseFeedrate.Enabled = True
                Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
            ' This pass runs after the 4-axis pass, so when both support lines are present the
            ' 4-axis multiaxis box ends unchecked and the 5-axis box ends checked.
            If Section = ":C: 5AXIS_MULTIAXIS_SUPPORT=" & y Then
                fraMultiType(1).Enabled = True
                fraMultiType(2).Enabled = True
                optMulti(1).Enabled = True
                optMulti(2).Enabled = True
                optMulti(3).Enabled = True
                optMulti(4).Enabled = True
                optMulti(5).Enabled = True
                txtTilt.Enabled = True
                lblTilt.Enabled = True
                lblTiltTrailing.Enabled = True
                txtTiltTrailing.Enabled = True
                chk4AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Unchecked
                chk5AxisPreposition.Enabled = True
                chk5AxisPreposition.CheckState = System.Windows.Forms.CheckState.Checked
                chk5thLock.Enabled = True
                chk5AxisMultiaxis.Enabled = True
                chk5AxisMultiaxis.CheckState = System.Windows.Forms.CheckState.Checked
                cmdKinFile.Enabled = True
                chkReverseFeedrate.Enabled = True
                Exit Do
            End If
		Loop 
		FileClose(1)
		
		'end 3rd page
		
		FileOpen(1, PostName, OpenMode.Input)
        txtMaxLine.Text = "100"
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(20)) Then
				' Three characters starting at column 15 are taken. For a line with 14 key
				' characters followed by 250, the result is "250". A value of 1000 would come out
				' as "100". A line of 14 characters or fewer gives an empty string, which the test
				' below replaces with the default.
				txtMaxLine.Text = Mid(Section, 15, 3)
				Exit Do
			End If
		Loop 
		If txtMaxLine.Text = "" Then
            txtMaxLine.Text = "100"
		End If
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' YES selects option 1 and NO selects option 2, with option 2 as the default. The starred
		' tests put '*' in front of the line, so they match only when the key text itself starts
		' with '*', and each such match selects option 2.
		optMacroCall(1).Checked = False
		optMacroCall(2).Checked = True
		Do While Not EOF(1)
			Section = LineInput(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		' Only an unstarred TRUE line checks the box. Every other match, including both starred
		' tests, leaves it unchecked. The next two rotate boxes follow the same rule.
		chkMacroRotate(1).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		chkMacroRotate(2).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		chkMacroRotate(3).CheckState = System.Windows.Forms.CheckState.Unchecked
		Do While Not EOF(1)
			Section = LineInput(1)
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
		
		'end 4th page
		'5th page
		FileOpen(1, PostName, OpenMode.Input)
        ' The value is the sixth line after the header line. Six LineInput calls skip ahead, and
        ' then the text after the first 13 characters is kept: for a 20-character line CharCount
        ' is 7 and Mid returns characters 14 to 20. The file must have six more lines after the
        ' header, and the value line must be at least 13 characters long, or LineInput or Mid
        ' raises an error.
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
				CharCount = Len(Section) - 13
				txtMachineName.Text = Mid(Section, 14, CharCount)

				Exit Do
			End If
		Loop 
		' An exactly 13-character value line gives CharCount 0 and an empty string, so the
		' built-in default is restored.
		If txtMachineName.Text = "" Then
            txtMachineName.Text = "MORI SEIKI"
		End If
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
        ' The controller, home and traverse fields use the same six-line rule, each with its own
        ' fallback text.
        txtController.Text = "ZENRONEX 6M"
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
            txtController.Text = "ZENRONEX 6M"
		End If
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
        txtMillHome.Text = "20"
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(27) Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtMillHome.Text = Mid(Section, 14, CharCount)

				Exit Do
			End If
		Loop 
		If txtMillHome.Text = "" Then
            txtMillHome.Text = "20"
		End If
		FileClose(1)
		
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
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		' For the version attributes, a value that is found fills the text box and checks the
		' matching box. When the attribute is absent, the text box stays empty and is disabled.
		' The check boxes are not cleared before the scan.
		txtCAMWorksVersion.Text = ""
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ATTRNAME=CAMWORKS VERSION" Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtCAMWorksVersion.Text = Mid(Section, 14, CharCount)
				chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		If txtCAMWorksVersion.Text = "" Then
			txtCAMWorksVersion.Enabled = False
		End If
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		txtCAMWorksVersionDate.Text = ""
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ATTRNAME=VERSION DATE" Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtCAMWorksVersionDate.Text = Mid(Section, 14, CharCount)
				chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		If txtCAMWorksVersionDate.Text = "" Then
			txtCAMWorksVersionDate.Enabled = False
		End If
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		txtLibraryVersion.Text = ""
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ATTRNAME=LIBRARY VERSION" Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtLibraryVersion.Text = Mid(Section, 14, CharCount)
				chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		If txtLibraryVersion.Text = "" Then
			txtLibraryVersion.Enabled = False
		End If
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		txtLibrarySubVersion.Text = ""
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ATTRNAME=LIBRARY SUBVERSION" Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtLibrarySubVersion.Text = Mid(Section, 14, CharCount)
				chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
				
			End If
		Loop 
		If txtLibrarySubVersion.Text = "" Then
			txtLibrarySubVersion.Enabled = False
		End If
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			' For the license attributes only the check box is set. The value line is read over
			' and its length computed, but nothing is copied to a text box.
			If Section = ":ATTRNAME=SYS LICENSE" Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ATTRNAME=SYS EXPIRATION DATE" Then
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Library = ""
		Do While Not EOF(1)
			Section = LineInput(1)
			If InStr(Section, PostActual(29)) Then 'making sure its not remarked as that would mean none has been selected
				If VB.Left(Section, 1) <> "*" Then
					' This loop cuts the post path back to its folder. Each pass keeps the
					' leftmost (original length − Start) characters until the last character is
					' '\'. For C:\P\X.PST (10 characters), Start 1 to 5 shorten it to C:\P\ and
					' Start 6 exits. A path with no '\' ends up empty.
					TempLength = Len(PostName)
					HoldFolder = PostName

					For Start = 1 To TempLength
                        If VB.Right(HoldFolder, 1) = "\" Then
							Exit For
						Else
                            HoldFolder = VB.Left(HoldFolder, TempLength - Start)
						End If
					Next Start
					
                    TempLength = Len(PostName)
                    TempCount = Len(HoldFolder)
					TempCount = TempLength - TempCount
					
					' TempFileName keeps the folder with its trailing backslash, so the library
					' file name can be appended directly.
					TempFileName = HoldFolder
					
                    TempLength = Len(TempFileName) + 9

                    CharCount = Len(Section)
                    ' The library name is taken as the file name after the "=" and any folder of the
                    ' :LIBRARY line. For example, ":LIBRARY=.\ABCDE.LIB" gives "ABCDE.LIB".
                    _Library = Mid(Section, InStr(Section, "=") + 1)
                    _Library = Mid(_Library, InStrRev(_Library, "\") + 1)

                    ' Library is rebuilt as a dashed separator line plus a :LIBRARY directive. The
                    ' directive names the library file inside the post's own folder, whatever
                    ' folder the original line gave.
                    Library = "*-----------------------------------" & vbCrLf
                    Library = Library & ":LIBRARY=" & TempFileName & _Library & vbCrLf

                    txtLibrary.Text = _Library

                    ' HoldFolder now holds the full library path that the two axis-letter passes
                    ' at the end open.
                    HoldFolder = TempFileName & _Library
                    Exit Do
                End If
			End If
		Loop 
        ' With no unremarked library line, a default directive is used instead. The text box then
        ' shows the whole directive rather than just a file name, and HoldFolder is left empty.
        If Library = "" Then
			Library = "*-----------------------------------" & vbCrLf
            Library = Library & ":LIBRARY=FADALCNC.LIB" & vbCrLf
			txtLibrary.Text = ":LIBRARY=FADALCNC.LIB"
		End If
		FileClose(1)
		FileClose(1)
		
		'Tool File Area
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(30) Then
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = PostActual(31) Then
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		' Reads the first ':ATTRNAME=attachable' block up to ':ATTREND'. A line counts when
		' characters 2 to 10 are 'ATTRLIST=', whatever its first character. ':ATTRLISTDEF=' gives
		' 'ATTRLISTD' there, so it counts only as the line following a kept entry. Kept lines go
		' to AttachQuestion, each ending in CRLF. The block must close before the end of the file,
		' or LineInput raises an error.
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			If Section = ":ATTRNAME=attachable" Then
				Do
					AttachValid = 0
					Section = LineInput(1)
					If Section = ":ATTREND" Then
						Exit Do
					End If
					''UPGRADE_WARNING: Mid has been changed to behave as its VB6 equivalent. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="92AFF2BF-D34D-404F-ABC0-0B56EC8D94BC"'
					If Mid(Section, 2, 9) = "ATTRLIST=" Then
						AttachValid = 1
						' Only IgnoredAttach(0) and IgnoredAttach(1) are checked. A line equal to
						' either one is dropped whole.
						For XX = 0 To 1
							If Section = IgnoredAttach(XX) Then
								AttachValid = 0
								Exit For
							End If
						Next XX
						If AttachValid = 1 Then
							AttachQuestion = AttachQuestion & Section & vbCrLf
							' The line after a kept entry is always consumed and is appended only
							' when it is an ATTRLISTDEF line. If that line is ":ATTREND", it ends
							' the block.
							Section = LineInput(1)
							''UPGRADE_WARNING: Mid has been changed to behave as its VB6 equivalent. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="92AFF2BF-D34D-404F-ABC0-0B56EC8D94BC"'
							If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
								AttachQuestion = AttachQuestion & Section & vbCrLf
							ElseIf Section = ":ATTREND" Then
								Exit Do
							End If
						End If
					End If
				Loop 
				' Only the first attachable block in the file is read.
				Exit Do
			End If
		Loop 
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			' The defaults are reset on every line read, so after the loop they hold only when the
			' key was never found. The value comes from the line after the key, past its first 13
			' characters, and that line must be at least 13 characters long.
			chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtSetupProDefault.Text = "0"
			Section = LineInput(1)
			If Section = PostActual(32) Then
				chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Checked
				Section = LineInput(1)
				CharCount = Len(Section) - 13
				txtSetupProDefault.Text = Mid(Section, 14, CharCount)
				Exit Do
			End If
		Loop 
		FileClose(1)
		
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
		FileClose(1)
		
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
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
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
		
		' The part, customer, programmer, operation, date and revision fields follow the same
		' next-line rule, each defaulting to "0".
		FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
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
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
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
		FileClose(1)
		
		FileOpen(1, PostName, OpenMode.Input)
		Do While Not EOF(1)
			Section = LineInput(1)
			' This uses the same scan as the attachable block, checked against the eleven entries
			' IgnoredSetup(0) to IgnoredSetup(10). Here the line after a kept entry is tested only
			' for ATTRLISTDEF=. An ':ATTREND' in that position is consumed without ending the
			' block, so reading goes on to the next ':ATTREND'.
			If Section = ":ATTRNAME=setup" Then
				Do
					SetupValid = 0
					Section = LineInput(1)
					If Section = ":ATTREND" Then
						Exit Do
					End If
					''UPGRADE_WARNING: Mid has been changed to behave as its VB6 equivalent. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="92AFF2BF-D34D-404F-ABC0-0B56EC8D94BC"'
					If Mid(Section, 2, 9) = "ATTRLIST=" Then
						SetupValid = 1
						For XX = 0 To 10
							If Section = IgnoredSetup(XX) Then
								SetupValid = 0
								Exit For
							End If
						Next XX
						If SetupValid = 1 Then
							SetupQuestion = SetupQuestion & Section & vbCrLf
							Section = LineInput(1)
							''UPGRADE_WARNING: Mid has been changed to behave as its VB6 equivalent. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="92AFF2BF-D34D-404F-ABC0-0B56EC8D94BC"'
							If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
								SetupQuestion = SetupQuestion & Section & vbCrLf
							End If
						End If
					End If
				Loop 
				Exit Do
			End If
		Loop 
		FileClose(1)
        ' Every rewritten include points into the millsrc folder under the application's own
        ' directory.
        ToolPath = My.Application.Info.DirectoryPath & "\" & "millsrc" & "\"


        FileOpen(1, PostName, OpenMode.Input)
        Do While Not EOF(1)

            Section = LineInput(1)
            ' Unremarked :INCLUDE lines are rewritten to point into ToolPath. GENERAL.T32 or
            ' MILL.T32 maps to MILL.T32 and ends the scan. Any other include becomes MILL. plus
            ' the line's last three characters, so X.T16 gives MILL.T16, and scanning continues,
            ' so the last such line wins. With no include line, ToolFile keeps whatever it held
            ' before.
            If InStr(Section, ":INCLUDE=") Then
                If VB.Left(Section, 1) = "*" Then
                Else
                    'need second sub directory for tooling
                    Dummy = Section
                    ' ToolNumber is set to T32 for every unremarked include, whichever branch
                    ' follows.
                    ToolNumber = "T32"
                    If InStr(Dummy, "GENERAL.T32") Then
                        ToolFile = "*-----------------------------------" & vbCrLf
                        ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T32" & vbCrLf
                        Exit Do
                    ElseIf InStr(Dummy, "MILL.T32") Then
                        ToolFile = "*-----------------------------------" & vbCrLf
                        ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T32" & vbCrLf
                        Exit Do
                    Else
                        ToolFile = "*-----------------------------------" & vbCrLf
                        ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL." & VB.Right(Section, 3) & vbCrLf
                    End If
                End If
            End If
        Loop
        FileClose(1)
        
        ' From here on, any runtime error jumps to the handler at the end. The handler clears the
        ' error and resumes at the statement after the one that failed.
        On Error GoTo AFind2_Err
        Dummy = ""
        TempString = ""
        FileOpen(1, HoldFolder, OpenMode.Input)
        Do While Not EOF(1)
            Dummy = LineInput(1)
            ' Reads at most 11 lines after ':ATTRNAME=A' in the library file, stopping early at
            ' ':ATTREND'. A WORD_ADDRESS_BEF line sets the tilt letter to everything after its
            ' first 19 characters, so a 20-character line gives its last character. A
            ' WORD_ADDRESS_AFT line of 18 characters or fewer clears the trailing text, and a
            ' 19-character one also gives an empty string.
            If Dummy = ":ATTRNAME=A" Then
                For RowCount = 1 To 11
                    Dummy = LineInput(1)
                    If Dummy = ":ATTREND" Then
                        Exit For
                    Else
                        If VB.Left(Dummy, 17) = ":WORD_ADDRESS_BEF" Then
                            TempLength = Len(Dummy)
                            ' A BEF line shorter than 19 characters makes the length negative.
                            ' Right then raises an error, and the handler skips this assignment,
                            ' leaving the earlier letter.
                            txtTilt.Text = VB.Right(Dummy, TempLength - 19)
                        End If
                        If VB.Left(Dummy, 17) = ":WORD_ADDRESS_AFT" Then
                            TempLength = Len(Dummy)
                            If TempLength > 18 Then txtTiltTrailing.Text = VB.Right(Dummy, TempLength - 19) Else txtTiltTrailing.Text = ""
                        End If
                    End If
                Next RowCount
            End If
            
            If EOF(1) Then
                Exit Do
            End If
        Loop

        FileClose(1)
		
        FileOpen(1, HoldFolder, OpenMode.Input)
        Do While Not EOF(1)
            Dummy = LineInput(1)
            ' The ':ATTRNAME=B' block uses the same rules to fill the rotation letter and its
            ' trailing text.
            If Dummy = ":ATTRNAME=B" Then
                For RowCount = 1 To 11
                    Dummy = LineInput(1)
                    If Dummy = ":ATTREND" Then
                        Exit For
                    Else
                        If VB.Left(Dummy, 17) = ":WORD_ADDRESS_BEF" Then
                            TempLength = Len(Dummy)
                            txtRotation.Text = VB.Right(Dummy, TempLength - 19)
						End If
                        If VB.Left(Dummy, 17) = ":WORD_ADDRESS_AFT" Then
                            TempLength = Len(Dummy)
                            If TempLength > 18 Then txtRotateTrailing.Text = VB.Right(Dummy, TempLength - 19) Else txtRotateTrailing.Text = ""
						End If
                    End If
                Next RowCount
            End If
            
            If EOF(1) Then
                Exit Do
            End If
        Loop

        FileClose(1)
        ' Exit Sub keeps the normal path from falling into the handler below.
        Exit Sub

AFind2_Err: 
		' Every error after the On Error line is discarded here, and the method carries on with
		' the next statement.
		Err.Clear()
        Resume Next
		
	End Sub
End Class
