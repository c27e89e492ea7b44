' Builds the keyword text blocks of the post configuration form, each a separator line,
' ":KEY=value" lines and usually an end marker, from the current state of check boxes, combo boxes
' and text boxes. Most change handlers clear their target and rebuild it in full, so the output
' always matches the controls and never accumulates. Each Enter handler repeats its change
' handler, so the block also appears when the control gets focus. ConvertIncludePath writes an
' ":INCLUDE=" line into ToolFile that points at the MasterLibraryFiles folder. txtHeaderCode is
' shared by the global and metric combos, and txtBoreCode by the three bore groups, so whichever
' group fires last replaces the others' text.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Writes into ToolFile a separator line and an ":INCLUDE=" line for the MasterLibraryFiles
	''' folder under the program directory. It uses the absolute path when the program and
	''' NewSavePostPath sit on different drives. Otherwise it builds a path relative to the post
	''' file's folder, so the post still resolves when the whole drive is mounted elsewhere.
	''' </summary>
	Public Sub ConvertIncludePath()
		
		Dim nLength As Short
		Dim strTempInclude As String
		Dim i As Integer
		' j first collects the run of "..\" and is then reused to hold the finished text before it
		' is copied to ToolFile.
		Dim j As String
		Dim strChar As String
		Dim l As Short
		' m first counts the backslashes in NewSavePostPath, and is then turned into the number of
		' folder levels to climb.
		Dim m As Short
		Dim strTemp As String

		' Because this stays empty, every path built below ends at the MasterLibraryFiles folder
		' with a trailing backslash, not at a file.
		strTempInclude = ""

		' nLength is the length of the full absolute include path. Right keeps all of that length
		' except the three drive-prefix characters.
		nLength = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\" & strTempInclude)

		' This drops the first three characters (the drive prefix) so the rest can be appended to
		' a relative climb. For "C:\DALNENOR\MasterLibraryFiles\" (31 chars) this keeps the last
		' 28: "DALNENOR\MasterLibraryFiles\".
		strTemp = Strings.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\" & strTempInclude, nLength - 3)
		
		' Only the first character of each path is compared, as the drive letter. Under the
		' default binary comparison this is case-sensitive, so "c:\..." against "C:\..." takes the
		' absolute branch. An empty NewSavePostPath gives "", which also differs and takes the
		' absolute branch.
		If (Strings.Left(My.Application.Info.DirectoryPath, 1) <> Strings.Left(NewSavePostPath, 1)) Then
			' ToolFile is replaced, not appended to. With the program in "D:\DALNENOR" and the
			' post on C:, the line becomes ":INCLUDE=D:\DALNENOR\MasterLibraryFiles\".
			ToolFile = "*-----------------------------------" & vbCrLf
			ToolFile = ToolFile & ":INCLUDE=" & My.Application.Info.DirectoryPath & "\MasterLibraryFiles\" & strTempInclude & vbCrLf
		Else
			' The scan runs over every character of the post path, one at a time through Mid, and
			' counts each backslash.
			l = Len(NewSavePostPath)
			m = 0
			j = ""
			' Compare each character in the string to find the "\" character.
			For i = 1 To l
				strChar = Mid(NewSavePostPath, i, 1)
				If strChar = "\" Then
					m = m + 1
				End If
			Next i
			' There is one backslash per folder level below the root, plus one before the file
			' name. Subtracting one gives the number of "..\" needed to climb from the post file's
			' folder to the drive root. For "C:\Posts\Mill\a.pst", 3 backslashes give m = 2, so
			' the result is "..\..\DALNENOR\MasterLibraryFiles\".
			m = m - 1
			' Include the "..\"s that we need.
			For i = 1 To m
				j = j & "..\"
			Next i
			'If just in the same directory get the program path not inlcude path.
			ToolFile = "*-----------------------------------" & vbCrLf
			ToolFile = ToolFile & ":INCLUDE="
			' m is 0 for a file at the drive root and -1 if there is no backslash at all. In both
			' cases no "..\" is added and ".\" is used, giving
			' ":INCLUDE=.\DALNENOR\MasterLibraryFiles\" for the example path.
			If j = "" Then
				j = ToolFile & ".\" & strTemp & vbCrLf
			Else
				j = ToolFile & j & strTemp & vbCrLf
			End If
			' In both branches ToolFile ends up holding exactly two lines, each ending in vbCrLf.
			ToolFile = j
		End If
	End Sub
	
	
	''' <summary>
	''' Fills slots 1 to 31 of MillArray with fixed controller codes in a set order, and leaves slot
	''' 0 unwritten. MillArray must already be sized to at least 31, or the assignments raise
	''' IndexOutOfRangeException. Calling this again simply rewrites the same slots.
	''' </summary>
	Public Sub TypeArray()
		
		MillArray(1) = "ABM"
		MillArray(2) = "ANILAMM"
		MillArray(3) = "BANDITM"
		MillArray(4) = "BPM"
		MillArray(5) = "DELTAM"
		MillArray(6) = "CENTURM"
		MillArray(7) = "CINM"
		MillArray(8) = "DIALOGM"
		MillArray(9) = "DENFORM"
		MillArray(10) = "DYNAM"
		MillArray(11) = "EMCOM"
		MillArray(12) = "FANUCM"
		MillArray(13) = "GEM"
		MillArray(14) = "GLM"
		MillArray(15) = "HHM"
		MillArray(16) = "HAASM"
		MillArray(17) = "HURCOM"
		MillArray(18) = "MAZAKM"
		MillArray(19) = "MELDASM"
		MillArray(20) = "MOOGM"
		MillArray(21) = "OKUMAM"
		MillArray(22) = "SIEMENSM"
		MillArray(23) = "SERVOM"
		MillArray(24) = "LIGHTM"
		MillArray(25) = "TIGERM"
		MillArray(26) = "TOSNUCM"
		MillArray(27) = "TRAKM"
		MillArray(28) = "YASNACM"
		MillArray(29) = "FADALM"
		' Slots 30 and 31 do not follow the trailing "M" of slots 1 to 29.
		MillArray(30) = "FANUCT"
		MillArray(31) = "OKUMAL"
		
	End Sub
	
	''' <summary>
	''' Reads all three combos, whichever one changed. The box is cleared first, so these three
	''' lines replace anything in txtHeaderCode, including a METRIC_SHIFT line left by the cboMetric
	''' handlers.
	''' </summary>
	Private Sub cboGlobal_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.SelectedIndexChanged
		Dim Index As Short = cboGlobal.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal.Item(1).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal.Item(2).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal.Item(3).Text & vbCrLf
	End Sub
	
	''' <summary>
	''' Doing the same build on focus shows the current header before any selection is made.
	''' </summary>
	Private Sub cboGlobal_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.Enter
		Dim Index As Short = cboGlobal.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal.Item(1).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal.Item(2).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal.Item(3).Text & vbCrLf
	End Sub
	
	''' <summary>
	''' Return moves focus around the three combos, 1 to 2, 2 to 3 and 3 back to 1. The comparison
	''' with Keys.Return works because its value, 13, is the carriage-return character code. Other
	''' keys pass through, and KeyChar is written back unchanged.
	''' </summary>
	Private Sub cboGlobal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboGlobal.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = cboGlobal.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then cboGlobal.Item(2).Focus()
			If Index = 2 Then cboGlobal.Item(3).Focus()
			If Index = 3 Then cboGlobal.Item(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Replaces the whole header text with a single METRIC_SHIFT line from combo item 1, which
	''' drops the three G_ lines written by the cboGlobal handlers.
	''' </summary>
	Private Sub cboMetric_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.SelectedIndexChanged
		Dim Index As Short = cboMetric.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = ":METRIC_SHIFT=" & cboMetric.Item(1).Text & vbCrLf
	End Sub
	
	Private Sub cboMetric_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.Enter
		Dim Index As Short = cboMetric.GetIndex(eventSender)
		
		' In help mode, entering the combo only restores the default cursor. The header is not
		' rebuilt and LoadHeader is not called.
		If Me.Cursor Is System.Windows.Forms.Cursors.Help Then
			Me.Cursor = System.Windows.Forms.Cursors.Default
		Else
			
			txtHeaderCode.Text = ""
			txtHeaderCode.Text = txtHeaderCode.Text & ":METRIC_SHIFT=" & cboMetric.Item(1).Text & vbCrLf
			' LoadHeader runs only after txtHeaderCode already holds the METRIC_SHIFT line.
			Call LoadHeader()
		End If
	End Sub
	
	''' <summary>
	''' Resets txtMiscCode to just the separator line and empties ToolFile. This discards any
	''' include line from ConvertIncludePath until that method runs again.
	''' </summary>
	Private Sub cboMillTools_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		'*******************************************************************
		'* - Put the path of the file you want to include here.
		'* :INCLUDE=C:\DALNENOR\MasterLibraryFiles\OP1.OPGEN
		Dim SourcePath As String
		SourcePath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
		
		txtMiscCode.Text = "*-----------------------------------" & vbCrLf
		ToolFile = ""

	End Sub

	''' <summary>
	''' Unlike the TextChanged and Enter handlers, this leaves ToolFile as a lone vbCrLf rather than
	''' the empty string, so an empty test on ToolFile fails after a selection change.
	''' </summary>
	Private Sub cboMillTools_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

		Dim SourcePath As String
		SourcePath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

		txtMiscCode.Text = "*-----------------------------------" & vbCrLf
		ToolFile = vbCrLf

	End Sub


	''' <summary>
	''' Does the same reset as TextChanged when the tool combo gets focus.
	''' </summary>
	Private Sub cboMillTools_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		'*******************************************************************
		'* - Put the path of the file you want to include here.
		'* :INCLUDE=C:\DALNENOR\MasterLibraryFiles\OP1.OPGEN
		Dim SourcePath As String
		SourcePath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"

		txtMiscCode.Text = "*-----------------------------------" & vbCrLf
		ToolFile = ""

	End Sub

	''' <summary>
	''' Return takes focus from the tool combo to the first chkSlice box. Other keys pass through
	''' unchanged.
	''' </summary>
	Private Sub cboMillTools_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)

		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkSlice(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub cboMillTools_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
	End Sub
	
	''' <summary>
	''' Rebuilds the back-boring block in txtBoreCode from scratch. CheckState serves as the
	''' condition, so Unchecked (0) is false and both Checked and Indeterminate count as set. The
	''' OPERLIST lines always come out in box order 1 to 6, whatever order the boxes were ticked.
	''' </summary>
	Private Sub chkBackBore_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBore.CheckStateChanged
		Dim Index As Short = chkBackBore.GetIndex(eventSender)
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BACK_BORING" & vbCrLf
		' With boxes 1 and 4 checked, the block is the separator, OPERID, OPERSUB=BACK_BORING,
		' "abs inc", "shift amount" and OPEREND, six lines in all.
		If chkBackBore.Item(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkBackBore.Item(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkBackBore.Item(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBackBore.Item(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
		End If
		If chkBackBore.Item(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBackBore.Item(6).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' A copy of the CheckStateChanged build, so both must change together. Focusing any box in
	''' this group overwrites a boring or bore-dwell block that is already in txtBoreCode.
	''' </summary>
	Private Sub chkBackBore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBore.Enter
		Dim Index As Short = chkBackBore.GetIndex(eventSender)
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BACK_BORING" & vbCrLf
		If chkBackBore.Item(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkBackBore.Item(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkBackBore.Item(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBackBore.Item(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=shift amount" & vbCrLf
		End If
		If chkBackBore.Item(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBackBore.Item(6).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Boring has five options with no shift amount, so box 4 means x tool change here, while on
	''' the back-boring group it means shift amount. Index meanings differ between these groups.
	''' </summary>
	Private Sub chkBore_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBore.CheckStateChanged
		Dim Index As Short = chkBore.GetIndex(eventSender)
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORING" & vbCrLf
		If chkBore.Item(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkBore.Item(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkBore.Item(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBore.Item(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBore.Item(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Repeats the boring build on focus. Keep it in step with the CheckStateChanged handler.
	''' </summary>
	Private Sub chkBore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBore.Enter
		Dim Index As Short = chkBore.GetIndex(eventSender)
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORING" & vbCrLf
		If chkBore.Item(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkBore.Item(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkBore.Item(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBore.Item(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBore.Item(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Return moves focus through boxes 1 to 5 and wraps from 5 back to 1. Keys other than Return
	''' only fall through to the KeyChar write-back below.
	''' </summary>
	Private Sub chkBore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkBore.KeyPress

		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkBore.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkBore.Item(2).Focus()
			End If
			If Index = 2 Then
				chkBore.Item(3).Focus()
			End If
			If Index = 3 Then
				chkBore.Item(4).Focus()
			End If
			If Index = 4 Then
				chkBore.Item(5).Focus()
			End If
			If Index = 5 Then
				chkBore.Item(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Bore dwell has six options. Dwell sits at box 4, which pushes the x and y tool change lines
	''' to boxes 5 and 6.
	''' </summary>
	Private Sub chkBoreDwell_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwell.CheckStateChanged
		Dim Index As Short = chkBoreDwell.GetIndex(eventSender)
		
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORE_DWELL" & vbCrLf
		If chkBoreDwell.Item(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkBoreDwell.Item(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkBoreDwell.Item(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBoreDwell.Item(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		End If
		If chkBoreDwell.Item(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBoreDwell.Item(6).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Repeats the bore-dwell build on focus. Keep it in step with the CheckStateChanged handler.
	''' </summary>
	Private Sub chkBoreDwell_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwell.Enter
		Dim Index As Short = chkBoreDwell.GetIndex(eventSender)
		
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORE_DWELL" & vbCrLf
		If chkBoreDwell.Item(1).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkBoreDwell.Item(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkBoreDwell.Item(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBoreDwell.Item(4).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		End If
		If chkBoreDwell.Item(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBoreDwell.Item(6).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Return moves focus through boxes 1 to 6 and wraps from 6 back to 1.
	''' </summary>
	Private Sub chkBoreDwell_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkBoreDwell.KeyPress

		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkBoreDwell.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkBoreDwell.Item(2).Focus()
			End If
			If Index = 2 Then
				chkBoreDwell.Item(3).Focus()
			End If
			If Index = 3 Then
				chkBoreDwell.Item(4).Focus()
			End If
			If Index = 4 Then
				chkBoreDwell.Item(5).Focus()
			End If
			If Index = 5 Then
				chkBoreDwell.Item(6).Focus()
			End If
			If Index = 6 Then
				chkBoreDwell.Item(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Each toggle writes ".01" or "" into txtCoord before the block is built. A chord length typed
	''' earlier is therefore replaced, and the block shows ".01" right after checking.
	''' </summary>
	Private Sub chkCoord_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.CheckStateChanged

		If chkCoord.CheckState Then
			txtCoord.Text = ".01"
		Else
			txtCoord.Text = ""
		End If

		' Setup is a class-level string rebuilt here from nothing. Five fixed header lines come
		' first. Then up to 14 ATTRLIST/ATTRLISTDEF pairs follow in a fixed order, each only when
		' its box is set. Each default is copied verbatim from its text box, so an empty box
		' yields a bare "ATTRLISTDEF=" line.
		Setup = "*-----------------------------------" & vbCrLf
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
		' The chord length pair always falls between thickness and part number, whatever the order
		' of ticking.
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If

		' If only chkCoord is checked, the block is the five header lines, "chord length", ".01"
		' and these three closing lines, ten lines in all.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Setup keeps this text after display, so it matches txtSetupCode until the next rebuild.
		txtSetupCode.Text = Setup

	End Sub

	''' <summary>
	''' Runs the same setup build on focus. Unlike CheckStateChanged, it never writes ".01", so a
	''' checked box keeps whatever chord length is already in txtCoord.
	''' </summary>
	Private Sub chkCoord_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.Enter

		' Entering the box empties txtCoord only when unchecked; a chord length typed earlier is kept.
		If chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtCoord.Text = ""
		End If

		' This builder duplicates the one in CheckStateChanged. A new attribute must be added to
		' both, or the block will differ depending on whether the box was toggled or only focused.
		Setup = "*-----------------------------------" & vbCrLf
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
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		If chkHeadLength.CheckState Then
			Setup = Setup & ":ATTRLIST=head length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtHeadLength.Text & vbCrLf
		End If
		If chkMaxArcDeviation.CheckState Then
			Setup = Setup & ":ATTRLIST=max arc dev" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxArcDeviation.Text & vbCrLf
		End If

		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup

	End Sub
	
	''' <summary>
	''' Either Return or the Down arrow moves focus to the chord length box. KeyDown is used because
	''' Down produces no character and would never reach a KeyPress handler.
	''' </summary>
	Private Sub chkCoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkCoord.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Return Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtCoord.Focus()
		End If
	End Sub
	
	
	''' <summary>
	''' Builds the curve-cut block in txtMill3DCode. It has no OPERSUB line, and its five options
	''' follow the same order as the boring group.
	''' </summary>
	Private Sub chkCurve_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurve.CheckStateChanged
		Dim Index As Short = chkCurve.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_CURVE_CUT" & vbCrLf
		If chkCurve.Item(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkCurve.Item(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkCurve.Item(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkCurve.Item(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkCurve.Item(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Repeats the curve-cut build on focus. Keep it in step with the CheckStateChanged handler.
	''' </summary>
	Private Sub chkCurve_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurve.Enter
		Dim Index As Short = chkCurve.GetIndex(eventSender)
		
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_CURVE_CUT" & vbCrLf
		If chkCurve.Item(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkCurve.Item(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		If chkCurve.Item(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkCurve.Item(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkCurve.Item(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Return moves focus through boxes 1 to 5 and wraps from 5 back to 1. Other keys pass through
	''' unchanged.
	''' </summary>
	Private Sub chkCurve_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCurve.KeyPress

		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkCurve.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				chkCurve.Item(2).Focus()
			End If
			If Index = 2 Then
				chkCurve.Item(3).Focus()
			End If
			If Index = 3 Then
				chkCurve.Item(4).Focus()
			End If
			If Index = 4 Then
				chkCurve.Item(5).Focus()
			End If
			If Index = 5 Then
				chkCurve.Item(1).Focus()
			End If
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
