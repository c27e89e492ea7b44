' Reads the post file named by PostName to pull two text blocks out of it and to set up the form's
' turret and work-coordinate controls. CalcInitCode_Section first fills the IgnoredClc table
' through Ignored_Lines_CalcInitcode_Section. It then copies the CALC_INIT_CODES section into
' InitCodes, dropping any line that contains a table entry, and makes three more full passes over
' the file for the turret count and the two work-coordinate keywords. CalcResetReg separately
' copies the CALC_RESET_REGISTERS section into ResetReg, preceded by a "*" line and the section
' line. Every pass opens the file on number 1, reads it with LineInput into the shared Section
' field and closes it before the next pass, so file number 1 must not be open when these methods
' are called.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Results are left in form-level state: InitCodes, TotalNumberOfTurrets, ThreeLibraryFiles,
	''' and the checked and enabled states of the axis options and the per-operation coordinate
	''' check boxes.
	''' </summary>
	Sub CalcInitCode_Section()
		Dim i As Integer
		Dim IgnoreLine As Short
		Dim LineNumber As Integer
		Dim ProfileDefaults As Short
		
		ProfileDefaults = 0

		' Must run first, because the filter loop below reads IgnoredClc(1) to IgnoredClc(115),
		' which only this call fills.
		Ignored_Lines_CalcInitcode_Section()
		
		' Cleared so that a post file without a CALC_INIT_CODES section leaves InitCodes empty
		' rather than holding text from an earlier call.
		InitCodes = ""
		IgnoreLine = 0
		
		FileOpen(1, PostName, OpenMode.Input)
		
		Do Until EOF(1)
			IgnoreLine = 0
			Section = LineInput(1)
			
			' Only an exact whole-line match starts the copy, so a header with trailing spaces or
			' extra text is passed over.
			If Section = ":SECTION=CALC_INIT_CODES" Then
				
				Do Until EOF(1)
					Section = LineInput(1)
					
					' A section ends at a line that is exactly "*" or starts with ":S", "**" or "*
					' ", and that line is not copied. If none appears, copying runs to the end of
					' the file.
					If Section = "*" Or VB.Left(Section, 2) = ":S" Or VB.Left(Section, 2) = "**" Or VB.Left(Section, 2) = "* " Then
						Exit Do
					End If
					
					' Matching is by substring, so a short entry covers longer names. For example,
					' a line "SEQ_INCREMENT=10" is dropped by entry 3, "SEQ", before entry 4 is
					' reached. The bound 115 must match the last index filled in
					' Ignored_Lines_CalcInitcode_Section.
					For LineNumber = 1 To 115
						If InStr(1, Section, IgnoredClc(LineNumber)) > 0 Then
							IgnoreLine = 1
							Exit For
						End If
					Next 
					
					If IgnoreLine = 0 Then
						' Kept lines are joined with CRLF, so a non-empty InitCodes always ends in
						' a line break.
						InitCodes = InitCodes & Section & vbCrLf
					End If
					
					IgnoreLine = 0
					
				Loop 

				' Only the first CALC_INIT_CODES section is read, since leaving the outer loop
				' here skips the rest of the file.
				Exit Do
				
			End If
			
		Loop 
		
		FileClose(1)
		
		' These defaults stand when no turret line is found or none ends in 1 to 4. In that case
		' the radio buttons and per-turret boxes are left as they were.
		ThreeLibraryFiles = 0
		TotalNumberOfTurrets = 1
		
		' The file is reopened so this scan starts again from the first line, because the turret
		' line may sit anywhere, including before the init section.
		FileOpen(1, PostName, OpenMode.Input)
		
		Do Until EOF(1)
			Section = LineInput(1)
			' CompareMethod.Text makes the keyword match ignore case, but the value is read only
			' from the last character of the line. For example, "TOTAL_NUMBER_OF_TURRETS=3" gives
			' 3 turrets and opt6Axis, while a line ending in a space or in "5" matches no branch
			' and the scan goes on to later lines.
			i = InStr(1, Section, "TOTAL_NUMBER_OF_TURRETS", CompareMethod.Text)
			
			' One turret disables and clears both per-turret options. Two to four turrets enable
			' them and check file-per-turret, leaving the sequence-per-turret box checked or
			' unchecked as it was.
			If i > 0 And VB.Right(Section, 1) = "1" Then
				TotalNumberOfTurrets = 1
				ThreeLibraryFiles = 0
				opt2Axis.Checked = True
				chkFilePerTurret.Enabled = False
				chkSeqPerTurret.Enabled = False
				chkSeqPerTurret.Checked = False
				chkFilePerTurret.Checked = False
				Exit Do
			ElseIf i > 0 And VB.Right(Section, 1) = "2" Then 
				TotalNumberOfTurrets = 2
				' ThreeLibraryFiles is 1 for every turret count above one.
				ThreeLibraryFiles = 1
				opt4Axis.Checked = True
				chkFilePerTurret.Enabled = True
				chkSeqPerTurret.Enabled = True
				chkFilePerTurret.Checked = True
				Exit Do
			ElseIf i > 0 And VB.Right(Section, 1) = "3" Then 
				TotalNumberOfTurrets = 3
				ThreeLibraryFiles = 1
				opt6Axis.Checked = True
				chkFilePerTurret.Enabled = True
				chkSeqPerTurret.Enabled = True
				chkFilePerTurret.Checked = True
				Exit Do
			ElseIf i > 0 And VB.Right(Section, 1) = "4" Then 
				TotalNumberOfTurrets = 4
				ThreeLibraryFiles = 1
				opt8Axis.Checked = True
				chkFilePerTurret.Enabled = True
				chkSeqPerTurret.Enabled = True
				chkFilePerTurret.Checked = True
				Exit Do
			End If
			
		Loop 
		
		FileClose(1)
		' Every coordinate check box, work and sub alike, is disabled and cleared before the
		' keyword scans, so only the keywords found in this file turn them back on.
		chkProfileWorkCoord.Enabled = False
		chkProfileWorkCoord.Checked = False
		chkProfileWorkSubCoord.Enabled = False
		chkProfileWorkSubCoord.Checked = False
		chkRoughWorkCoord.Enabled = False
		chkRoughWorkCoord.Checked = False
		chkRoughWorkSubCoord.Enabled = False
		chkRoughWorkSubCoord.Checked = False
		chkMiscWorkCoord.Enabled = False
		chkMiscWorkCoord.Checked = False
		chkMiscWorkSubCoord.Enabled = False
		chkMiscWorkSubCoord.Checked = False
		chkDrillWorkCoord.Enabled = False
		chkDrillWorkCoord.Checked = False
		chkDrillWorkSubCoord.Enabled = False
		chkDrillWorkSubCoord.Checked = False
		chkThreadWorkCoord.Enabled = False
		chkThreadWorkCoord.Checked = False
		chkThreadWorkSubCoord.Enabled = False
		chkThreadWorkSubCoord.Checked = False
		chkGrooveWorkCoord.Enabled = False
		chkGrooveWorkCoord.Checked = False
		chkGrooveWorkSubCoord.Enabled = False
		chkGrooveWorkSubCoord.Checked = False
		chkCutoffWorkCoord.Enabled = False
		chkCutoffWorkCoord.Checked = False
		chkCutoffWorkSubCoord.Enabled = False
		chkCutoffWorkSubCoord.Checked = False
		chkPocketWorkCoord.Enabled = False
		chkPocketSubCoord.Enabled = False
		chkLaceWorkCoord.Enabled = False
		chkLaceSubCoord.Enabled = False
		chkMillMiscWorkCoord.Enabled = False
		chkMillMiscSubCoord.Enabled = False
		chkMillProfileWorkCoord.Enabled = False
		chkMillProfileSubCoord.Enabled = False
		chkSliceWorkCoord.Enabled = False
		chkSliceSubCoord.Enabled = False
		chkMultiaxisWorkCoord.Enabled = False
		chkMultiaxisSubCoord.Enabled = False
		chkCurveWorkCoord.Enabled = False
		chkCurveSubCoord.Enabled = False
		chkFreeWorkCoord.Enabled = False
		chkFreeSubCoord.Enabled = False
		chkMillRoughWorkCoord.Enabled = False
		chkMillRoughSubCoord.Enabled = False
		chkTopoWorkCoord.Enabled = False
		chkTopoSubCoord.Enabled = False
		chkPencilWorkCoord.Enabled = False
		chkPencilSubCoord.Enabled = False
		chkPocketWorkCoord.Checked = False
		chkPocketSubCoord.Checked = False
		chkLaceWorkCoord.Checked = False
		chkLaceSubCoord.Checked = False
		chkMillMiscWorkCoord.Checked = False
		chkMillMiscSubCoord.Checked = False
		chkMillProfileWorkCoord.Checked = False
		chkMillProfileSubCoord.Checked = False
		chkSliceWorkCoord.Checked = False
		chkSliceSubCoord.Checked = False
		chkMultiaxisWorkCoord.Checked = False
		chkMultiaxisSubCoord.Checked = False
		chkCurveWorkCoord.Checked = False
		chkCurveSubCoord.Checked = False
		chkFreeWorkCoord.Checked = False
		chkFreeSubCoord.Checked = False
		chkMillRoughWorkCoord.Checked = False
		chkMillRoughSubCoord.Checked = False
		chkTopoWorkCoord.Checked = False
		chkTopoSubCoord.Checked = False
		chkPencilWorkCoord.Checked = False
		chkPencilSubCoord.Checked = False
		chkDrillingWorkCoord.Enabled = False
		chkDrillingSubCoord.Enabled = False
		chkSpotDrillWorkCoord.Enabled = False
		chkSpotDrillSubCoord.Enabled = False
		chkPeckDrillWorkCoord.Enabled = False
		chkPeckDrillSubCoord.Enabled = False
		chkSpeedPeckWorkCoord.Enabled = False
		chkSpeedPeckSubCoord.Enabled = False
		chkTapWorkCoord.Enabled = False
		chkTapSubCoord.Enabled = False
		chkRevTapWorkCoord.Enabled = False
		chkRevTapSubCoord.Enabled = False
		chkVarPeckWorkCoord.Enabled = False
		chkVarPeckSubCoord.Enabled = False
		chkGunWorkCoord.Enabled = False
		chkGunSubCoord.Enabled = False
		chkBackBoreWorkCoord.Enabled = False
		chkBackBoreSubCoord.Enabled = False
		chkBoreDwellWorkCoord.Enabled = False
		chkBoreDwellSubCoord.Enabled = False
		chkReamDwellWorkCoord.Enabled = False
		chkReamDwellSubCoord.Enabled = False
		chkReamWorkCoord.Enabled = False
		chkReamSubCoord.Enabled = False
		chkFineBoreWorkCoord.Enabled = False
		chkFineBoreSubCoord.Enabled = False
		chkBoreWorkCoord.Enabled = False
		chkBoreSubCoord.Enabled = False
		chkDrillingWorkCoord.Checked = False
		chkDrillingSubCoord.Checked = False
		chkSpotDrillWorkCoord.Checked = False
		chkSpotDrillSubCoord.Checked = False
		chkPeckDrillWorkCoord.Checked = False
		chkPeckDrillSubCoord.Checked = False
		chkSpeedPeckWorkCoord.Checked = False
		chkSpeedPeckSubCoord.Checked = False
		chkTapWorkCoord.Checked = False
		chkTapSubCoord.Checked = False
		chkRevTapWorkCoord.Checked = False
		chkRevTapSubCoord.Checked = False
		chkVarPeckWorkCoord.Checked = False
		chkVarPeckSubCoord.Checked = False
		chkGunWorkCoord.Checked = False
		chkGunSubCoord.Checked = False
		chkBackBoreWorkCoord.Checked = False
		chkBackBoreSubCoord.Checked = False
		chkBoreDwellWorkCoord.Checked = False
		chkBoreDwellSubCoord.Checked = False
		chkReamDwellWorkCoord.Checked = False
		chkReamDwellSubCoord.Checked = False
		chkReamWorkCoord.Checked = False
		chkReamSubCoord.Checked = False
		chkFineBoreWorkCoord.Checked = False
		chkFineBoreSubCoord.Checked = False
		chkBoreWorkCoord.Checked = False
		chkBoreSubCoord.Checked = False
		chkMillSetupWorkCoord.Enabled = False
		chkMillSetupSubCoord.Enabled = False
		chkTurnSetupWorkCoord.Enabled = False
		chkTurnSetupSubCoord.Enabled = False
		chkMillSubSpindleWorkCoord.Enabled = False
		chkMillSubSpindleSubWork.Enabled = False
		chkTurnSubSpindleWorkCoord.Enabled = False
		chkTurnSubSpindleSubWork.Enabled = False
		chkMillSetupWorkCoord.Checked = False
		chkMillSetupSubCoord.Checked = False
		chkTurnSetupWorkCoord.Checked = False
		chkTurnSetupSubCoord.Checked = False
		chkMillSubSpindleWorkCoord.Checked = False
		chkMillSubSpindleSubWork.Checked = False
		chkTurnSubSpindleWorkCoord.Checked = False
		chkTurnSubSpindleSubWork.Checked = False
		
		' Unlike the turret scan, this loop has no Exit Do and reads the whole file, so repeated
		' matching lines just set the same states again.
		FileOpen(1, PostName, OpenMode.Input)
		
		Do Until EOF(1)
			Section = LineInput(1)
			i = InStr(1, Section, "WORK_COORDINATE_SUPPORT", CompareMethod.Text)
			
			' The value test compares the last three characters with "YES", so
			' "WORK_COORDINATE_SUPPORT = YES" matches but a line with a trailing space or text
			' after YES does not.
			If i > 0 And VB.Right(Section, 3) = "YES" Then
				chkWorkCoordinate.Checked = True
				
				' Only the work-coordinate column is enabled here. The sub-coordinate boxes stay
				' disabled unless the next scan finds WORK_AND_SUB_SUPPORT.
				chkProfileWorkCoord.Enabled = True
				chkRoughWorkCoord.Enabled = True
				chkMiscWorkCoord.Enabled = True
				chkDrillWorkCoord.Enabled = True
				chkThreadWorkCoord.Enabled = True
				chkGrooveWorkCoord.Enabled = True
				chkCutoffWorkCoord.Enabled = True
				chkPocketWorkCoord.Enabled = True
				chkLaceWorkCoord.Enabled = True
				chkMillMiscWorkCoord.Enabled = True
				chkMillProfileWorkCoord.Enabled = True
				chkSliceWorkCoord.Enabled = True
				chkMultiaxisWorkCoord.Enabled = True
				chkCurveWorkCoord.Enabled = True
				chkFreeWorkCoord.Enabled = True
				chkMillRoughWorkCoord.Enabled = True
				chkTopoWorkCoord.Enabled = True
				chkPencilWorkCoord.Enabled = True
				chkDrillingWorkCoord.Enabled = True
				chkSpotDrillWorkCoord.Enabled = True
				chkPeckDrillWorkCoord.Enabled = True
				chkSpeedPeckWorkCoord.Enabled = True
				chkTapWorkCoord.Enabled = True
				chkRevTapWorkCoord.Enabled = True
				chkVarPeckWorkCoord.Enabled = True
				chkGunWorkCoord.Enabled = True
				chkBackBoreWorkCoord.Enabled = True
				chkBoreDwellWorkCoord.Enabled = True
				chkReamDwellWorkCoord.Enabled = True
				chkReamWorkCoord.Enabled = True
				chkFineBoreWorkCoord.Enabled = True
				chkBoreWorkCoord.Enabled = True
				chkMillSetupWorkCoord.Enabled = True
				chkTurnSetupWorkCoord.Enabled = True
				chkMillSubSpindleWorkCoord.Enabled = True
				chkTurnSubSpindleWorkCoord.Enabled = True

			End If
		Loop 
		
		FileClose(1)
		' Cleared before the scan so that the box ends up checked only when this file asks for it.
		chkWorkSubCoordinates.Checked = False
		
		FileOpen(1, PostName, OpenMode.Input)
		
		Do Until EOF(1)
			Section = LineInput(1)
			i = InStr(1, Section, "WORK_AND_SUB_SUPPORT", CompareMethod.Text)
			
			If i > 0 And VB.Right(Section, 3) = "YES" Then
				' This pass runs after the work-coordinate pass and enables a superset of its
				' boxes, also checking chkWorkCoordinate, so WORK_AND_SUB_SUPPORT alone is enough
				' to turn on both columns.
				chkWorkSubCoordinates.Checked = True
				chkWorkCoordinate.Checked = True
				chkProfileWorkCoord.Enabled = True
				chkProfileWorkSubCoord.Enabled = True
				chkRoughWorkCoord.Enabled = True
				chkRoughWorkSubCoord.Enabled = True
				chkMiscWorkCoord.Enabled = True
				chkMiscWorkSubCoord.Enabled = True
				chkDrillWorkCoord.Enabled = True
				chkDrillWorkSubCoord.Enabled = True
				chkThreadWorkCoord.Enabled = True
				chkThreadWorkSubCoord.Enabled = True
				chkGrooveWorkCoord.Enabled = True
				chkGrooveWorkSubCoord.Enabled = True
				chkCutoffWorkCoord.Enabled = True
				chkCutoffWorkSubCoord.Enabled = True
				chkPocketWorkCoord.Enabled = True
				chkPocketSubCoord.Enabled = True
				chkLaceWorkCoord.Enabled = True
				chkLaceSubCoord.Enabled = True
				chkMillMiscWorkCoord.Enabled = True
				chkMillMiscSubCoord.Enabled = True
				chkMillProfileWorkCoord.Enabled = True
				chkMillProfileSubCoord.Enabled = True
				chkSliceWorkCoord.Enabled = True
				chkSliceSubCoord.Enabled = True
				chkMultiaxisWorkCoord.Enabled = True
				chkMultiaxisSubCoord.Enabled = True
				chkCurveWorkCoord.Enabled = True
				chkCurveSubCoord.Enabled = True
				chkFreeWorkCoord.Enabled = True
				chkFreeSubCoord.Enabled = True
				chkMillRoughWorkCoord.Enabled = True
				chkMillRoughSubCoord.Enabled = True
				chkTopoWorkCoord.Enabled = True
				chkTopoSubCoord.Enabled = True
				chkPencilWorkCoord.Enabled = True
				chkPencilSubCoord.Enabled = True
				chkDrillingWorkCoord.Enabled = True
				chkDrillingSubCoord.Enabled = True
				chkSpotDrillWorkCoord.Enabled = True
				chkSpotDrillSubCoord.Enabled = True
				chkPeckDrillWorkCoord.Enabled = True
				chkPeckDrillSubCoord.Enabled = True
				chkSpeedPeckWorkCoord.Enabled = True
				chkSpeedPeckSubCoord.Enabled = True
				chkTapWorkCoord.Enabled = True
				chkTapSubCoord.Enabled = True
				chkRevTapWorkCoord.Enabled = True
				chkRevTapSubCoord.Enabled = True
				chkVarPeckWorkCoord.Enabled = True
				chkVarPeckSubCoord.Enabled = True
				chkGunWorkCoord.Enabled = True
				chkGunSubCoord.Enabled = True
				chkBackBoreWorkCoord.Enabled = True
				chkBackBoreSubCoord.Enabled = True
				chkBoreDwellWorkCoord.Enabled = True
				chkBoreDwellSubCoord.Enabled = True
				chkReamDwellWorkCoord.Enabled = True
				chkReamDwellSubCoord.Enabled = True
				chkReamWorkCoord.Enabled = True
				chkReamSubCoord.Enabled = True
				chkFineBoreWorkCoord.Enabled = True
				chkFineBoreSubCoord.Enabled = True
				chkBoreWorkCoord.Enabled = True
				chkBoreSubCoord.Enabled = True
				chkMillSetupWorkCoord.Enabled = True
				chkMillSetupSubCoord.Enabled = True
				chkTurnSetupWorkCoord.Enabled = True
				chkTurnSetupSubCoord.Enabled = True
				chkMillSubSpindleWorkCoord.Enabled = True
				chkMillSubSpindleSubWork.Enabled = True
				chkTurnSubSpindleWorkCoord.Enabled = True
				chkTurnSubSpindleSubWork.Enabled = True
			End If
			
		Loop 
		
		FileClose(1)
		
	End Sub
	''' <summary>
	''' Fills IgnoredClc(1) to IgnoredClc(115) with text fragments, and any init-code line
	''' containing one of them is left out of InitCodes. Entries 34 to 36 are the keywords that
	''' CalcInitCode_Section reads separately into the form controls, so those settings do not also
	''' appear in the copied text. Adding an entry means raising the 115 bound in
	''' CalcInitCode_Section as well, and IgnoredClc must have room for the new index.
	''' </summary>
	Sub Ignored_Lines_CalcInitcode_Section()
		
		IgnoredClc(1) = "DEFINING_MACRO"
		IgnoredClc(2) = "OFFSET_RESIDENT"
		IgnoredClc(3) = "SEQ"
		IgnoredClc(4) = "SEQ_INCREMENT"
		IgnoredClc(5) = "MAX_SEQUENCE"
		IgnoredClc(6) = "abs_inc"
		IgnoredClc(7) = "INC_SUBPROGRAMS"
		IgnoredClc(8) = "USING_POLAR"
		IgnoredClc(9) = "CYLINDRICAL"
		IgnoredClc(10) = "POLAR"
		IgnoredClc(11) = "ARC_DEVIATION"
		IgnoredClc(12) = "NOT_SUPPORTED"
		IgnoredClc(13) = "SEQ_CONFIG"
		IgnoredClc(14) = "P_SEQ"
		IgnoredClc(15) = "PART_TRANSFER"
		IgnoredClc(16) = "AIC"
		IgnoredClc(17) = "SAB"
		IgnoredClc(18) = "XPLUS_C_OFFSET"
		IgnoredClc(19) = "CANCEL_XPLUS_C_OFFSET"
		IgnoredClc(20) = "NOT_USING_G50"
		IgnoredClc(21) = "SAVE_XPLUS_C_OFFSET"
		IgnoredClc(22) = "LAST_XPLUS_C_OFFSET"
		IgnoredClc(23) = "RAPID_DURING"
		IgnoredClc(24) = "MAX_ARC_RADIUS"
		IgnoredClc(25) = "SUPPORTING_CL_COOLANT"
		IgnoredClc(26) = "USE_FEATURE_OD_ID"
		IgnoredClc(27) = "S_RPM_CAP_MODAL"
		IgnoredClc(28) = "FORCE_RPM_MAX_EACH_TOOL"
		IgnoredClc(29) = "CREATE_SMALLER_LATHE_ARCS"
		IgnoredClc(30) = "CURRENT_MODE"
		IgnoredClc(31) = "MULTIAXIS_TYPE"
		IgnoredClc(32) = "NOT_USING_MULTIPLE_FILES"
		IgnoredClc(33) = "SEQ_NUMBERS_PER_TURRET"
		IgnoredClc(34) = "WORK_COORDINATE_SUPPORT"
		IgnoredClc(35) = "WORK_AND_SUB_SUPPORT"
		IgnoredClc(36) = "TOTAL_NUMBER_OF_TURRETS"
		IgnoredClc(37) = "NO_SMALL_ARC"
		IgnoredClc(38) = "ARC_ROUNDING_POINT"
		IgnoredClc(39) = "ZGAUGE"
		IgnoredClc(40) = "XGAUGE"
		IgnoredClc(41) = "DOING_MACROS"
		' The trailing "=" narrows these two entries to lines containing SX= or SI= as written, so
		' a line where SX or SI is not followed directly by an equals sign is kept.
		IgnoredClc(42) = "SX="
		IgnoredClc(43) = "SI="
		IgnoredClc(44) = "RAD_OR_DIAM(0)"
		IgnoredClc(45) = "RAD_OR_DIAM(LAX)"
		IgnoredClc(46) = "RAD_OR_DIAM(LIX)"
		IgnoredClc(47) = "RAD_OR_DIAM(LAZ)"
		IgnoredClc(48) = "RAD_OR_DIAM(LIZ)"
		IgnoredClc(49) = "RAD_OR_DIAM(MOAX)"
		IgnoredClc(50) = "RAD_OR_DIAM(MOIX)"
		IgnoredClc(51) = "RAD_OR_DIAM(MOAZ)"
		IgnoredClc(52) = "RAD_OR_DIAM(MOIZ)"
		IgnoredClc(53) = "RAD_OR_DIAM(MOAY)"
		IgnoredClc(54) = "RAD_OR_DIAM(MOIY)"
		IgnoredClc(55) = "RAD_OR_DIAM(MOAC)"
		IgnoredClc(56) = "RAD_OR_DIAM(MOIC)"
		IgnoredClc(57) = "RAD_OR_DIAM(MFAX)"
		IgnoredClc(58) = "RAD_OR_DIAM(MFIX)"
		IgnoredClc(59) = "RAD_OR_DIAM(MFAZ)"
		IgnoredClc(60) = "RAD_OR_DIAM(MFIZ)"
		IgnoredClc(61) = "RAD_OR_DIAM(MFAY)"
		IgnoredClc(62) = "RAD_OR_DIAM(MFIY)"
		IgnoredClc(63) = "RAD_OR_DIAM(MFAC)"
		IgnoredClc(64) = "RAD_OR_DIAM(MFIC)"
		IgnoredClc(65) = "RAD_OR_DIAM(MBAX)"
		IgnoredClc(66) = "RAD_OR_DIAM(MBIX)"
		IgnoredClc(67) = "RAD_OR_DIAM(MBAZ)"
		IgnoredClc(68) = "RAD_OR_DIAM(MBIZ)"
		IgnoredClc(69) = "RAD_OR_DIAM(MBAY)"
		IgnoredClc(70) = "RAD_OR_DIAM(MBIY)"
		IgnoredClc(71) = "RAD_OR_DIAM(MBAC)"
		IgnoredClc(72) = "RAD_OR_DIAM(MBIC)"
		IgnoredClc(73) = "RAD_OR_DIAM(MBAB)"
		IgnoredClc(74) = "RAD_OR_DIAM(MBIB)"
		IgnoredClc(75) = "RAD_OR_DIAM(M5AX)"
		IgnoredClc(76) = "RAD_OR_DIAM(M5AZ)"
		IgnoredClc(77) = "RAD_OR_DIAM(M5AY)"
		IgnoredClc(78) = "RAD_OR_DIAM(M5AC)"
		IgnoredClc(79) = "RAD_OR_DIAM(M5AB)"
		' Entries 80 to 115 repeat the parenthesised suffixes of entries 44 to 79 with the SA
		' prefix, so the two groups must be kept in step when a suffix is added.
		IgnoredClc(80) = "SA(0)"
		IgnoredClc(81) = "SA(LAX)"
		IgnoredClc(82) = "SA(LIX)"
		IgnoredClc(83) = "SA(LAZ)"
		IgnoredClc(84) = "SA(LIZ)"
		IgnoredClc(85) = "SA(MOAX)"
		IgnoredClc(86) = "SA(MOIX)"
		IgnoredClc(87) = "SA(MOAZ)"
		IgnoredClc(88) = "SA(MOIZ)"
		IgnoredClc(89) = "SA(MOAY)"
		IgnoredClc(90) = "SA(MOIY)"
		IgnoredClc(91) = "SA(MOAC)"
		IgnoredClc(92) = "SA(MOIC)"
		IgnoredClc(93) = "SA(MFAX)"
		IgnoredClc(94) = "SA(MFIX)"
		IgnoredClc(95) = "SA(MFAZ)"
		IgnoredClc(96) = "SA(MFIZ)"
		IgnoredClc(97) = "SA(MFAY)"
		IgnoredClc(98) = "SA(MFIY)"
		IgnoredClc(99) = "SA(MFAC)"
		IgnoredClc(100) = "SA(MFIC)"
		IgnoredClc(101) = "SA(MBAX)"
		IgnoredClc(102) = "SA(MBIX)"
		IgnoredClc(103) = "SA(MBAZ)"
		IgnoredClc(104) = "SA(MBIZ)"
		IgnoredClc(105) = "SA(MBAY)"
		IgnoredClc(106) = "SA(MBIY)"
		IgnoredClc(107) = "SA(MBAC)"
		IgnoredClc(108) = "SA(MBIC)"
		IgnoredClc(109) = "SA(MBAB)"
		IgnoredClc(110) = "SA(MBIB)"
		IgnoredClc(111) = "SA(M5AX)"
		IgnoredClc(112) = "SA(M5AZ)"
		IgnoredClc(113) = "SA(M5AY)"
		IgnoredClc(114) = "SA(M5AC)"
		IgnoredClc(115) = "SA(M5AB)"
		
	End Sub
	''' <summary>
	''' No lines are filtered here, and unlike CalcInitCode_Section the outer loop keeps reading
	''' after a section ends. If the header appears more than once, ResetReg is rebuilt each time
	''' and only the last section is kept.
	''' </summary>
	Sub CalcResetReg()
		
		' Stays empty when the file has no CALC_RESET_REGISTERS header.
		ResetReg = ""
		FileOpen(1, PostName, OpenMode.Input)
		
		Do Until EOF(1)
			
			Section = LineInput(1)
			
			If Section = ":SECTION=CALC_RESET_REGISTERS" Then
				
				' The block begins with a lone "*" line and the header itself. So a section
				' holding one line "A=0" followed by "*" yields "*", the header and "A=0", each
				' ending in CRLF.
				ResetReg = "*" & vbCrLf
				ResetReg = ResetReg & Section & vbCrLf
				Do Until EOF(1)
					Section = LineInput(1)
					
					' Adds "*-" as a terminator on top of the ones used for the init codes. The
					' terminating line is consumed here and is not checked again by the outer
					' loop.
					If Section = "*" Or VB.Left(Section, 2) = ":S" Or VB.Left(Section, 2) = "**" Or VB.Left(Section, 2) = "* " Or VB.Left(Section, 2) = "*-" Then
						Exit Do
					End If
					
					ResetReg = ResetReg & Section & vbCrLf
					
				Loop 
			End If
			
		Loop 
		
		FileClose(1)
		
	End Sub
End Class
