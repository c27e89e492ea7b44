' Builds text fragments for a post-processor configuration from the values on this form.
' ConvertLibraryPath and ConvertIncludePath take files under the install folder's
' MasterLibraryFiles directory and express them relative to NewSavePostPath, storing the results
' in NewGeneralLibPath and ToolFile. Both read NewSavePostPath, so it must be set before either is
' called. The event handlers rebuild the preview boxes txtHeaderCode, txtMiscCode and
' txtOptionalCode from a whole control group whenever one member changes or gains focus. The
' KeyPress handlers move focus on Return through a fixed cycle, and TypeArray fills MillArray with
' a fixed list of names.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Control fields for the first tab page; WithEvents lets Handles clauses in this partial class
	''' bind to their events.
	''' </summary>
	Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents lblMachineCode As System.Windows.Forms.Label
	Public WithEvents fraMachName As System.Windows.Forms.GroupBox
	Public WithEvents txtTraverse As System.Windows.Forms.TextBox
	Public WithEvents txtMachineName As System.Windows.Forms.TextBox
	Public WithEvents txtController As System.Windows.Forms.TextBox
	Public WithEvents lblTraverse As System.Windows.Forms.Label
	Public WithEvents lblControllerNAme As System.Windows.Forms.Label
	Public WithEvents lblMachineName As System.Windows.Forms.Label
	Public WithEvents txtMachCode As System.Windows.Forms.TextBox
	
	''' <summary>
	''' Sets NewGeneralLibPath to the location of MasterLibraryFiles\LATHE.LIB as seen from
	''' NewSavePostPath. It gives a relative path when both are on the same drive and an absolute
	''' path otherwise. It also prefixes NewPostLibPath with ".\".
	''' </summary>
	Sub ConvertLibraryPath()

		Dim SourceDir, SaveDir, Letter As String
		Dim Index As Integer
		Dim NumberOfBackSlash As Short
		
		' Only the first character of each path is compared, which is the drive letter for paths
		' such as "C:\...".
		SourceDir = VB.Left(My.Application.Info.DirectoryPath, 1)
		SaveDir = VB.Left(NewSavePostPath, 1)
		
		' Each call adds another ".\" in front of whatever NewPostLibPath already holds.
		NewPostLibPath = ".\" & NewPostLibPath
		
		
		Dim Length As Short
		Dim LibLoc, ChrLoc As String
		Dim AreLoc As Short
		
		Length = VB.Len(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\LATHE.LIB")
		' Drops the first three characters (the drive, colon and backslash). For example, "C:\App"
		' gives "C:\App\MasterLibraryFiles\LATHE.LIB" (35 characters), and Right(…, 32) leaves
		' "App\MasterLibraryFiles\LATHE.LIB".
		LibLoc = VB.Right(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\LATHE.LIB", Length - 3)
		
		' A relative path cannot cross drives, so when the drive letters differ the full absolute
		' path is stored instead.
		If SourceDir <> SaveDir Then
			NewGeneralLibPath = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\LATHE.LIB"
		Else
			
			' Counts the backslashes in NewSavePostPath to find how many folders to climb back up
			' to the drive root.
			Length = VB.Len(NewSavePostPath)
			NumberOfBackSlash = 0
			ChrLoc = ""
			For Index = 1 To Length
				Letter = VB.Mid(NewSavePostPath, Index, 1)
				If Letter = "\" Then
					NumberOfBackSlash = NumberOfBackSlash + 1
				End If
			Next 
			' Every backslash except one becomes a "..\" step. For "C:\Posts\Lathe\A.PST", three
			' backslashes give "..\..\", which climbs from C:\Posts\Lathe to C:\. The result is
			' then "..\..\App\MasterLibraryFiles\LATHE.LIB".
			NumberOfBackSlash = NumberOfBackSlash - 1
			For AreLoc = 1 To NumberOfBackSlash
				ChrLoc = ChrLoc & "..\"
			Next 
			' With only one backslash (the save file sits in the drive root), no steps are needed
			' and the path starts with ".\" instead.
			If ChrLoc = "" Then
				ChrLoc = ".\" & LibLoc
			Else
				ChrLoc = ChrLoc & LibLoc
			End If
			NewGeneralLibPath = ChrLoc
		End If
	End Sub
	''' <summary>
	''' Builds ToolFile as a separator comment line followed by an ":INCLUDE=" line for the lathe
	''' tool file. It uses the same drive test and "..\" climbing as ConvertLibraryPath, and every
	''' line ends with vbCrLf.
	''' </summary>
	Sub ConvertIncludePath()
		
		Dim SourceDir, SaveDir, Letter As String
		Dim Index As Integer
		Dim NumberOfBackSlash As Short
		Dim ToolName As String
        ' When the combo text is neither "32" nor "99", ToolName stays empty and the include path
        ' ends at "MasterLibraryFiles\".
        ToolName = ""

		' The 2-axis option selects the LATHE tool files; otherwise the LATH4AX files are used,
		' each in a .T32 or .T99 version.
		If opt2Axis.Checked = True Then
			If cboLatheTools.text = "32" Then
                ToolName = "LATHE.T32"
			End If
			If cboLatheTools.text = "99" Then
                ToolName = "LATHE.T99"
			End If
		Else
			If cboLatheTools.text = "32" Then
                ToolName = "LATH4AX.T32"
			End If
			If cboLatheTools.text = "99" Then
                ToolName = "LATH4AX.T99"
			End If
		End If
		
		SourceDir = VB.Left(My.Application.Info.DirectoryPath, 1)
		SaveDir = VB.Left(NewSavePostPath, 1)
		
		Dim Length As Short
		Dim LibLoc, ChrLoc As String
		Dim AreLoc As Short
		
		Length = VB.Len(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\" & ToolName)
        ' Strips the drive prefix the same way as in ConvertLibraryPath, so that the relative
        ' "..\" steps can be placed in front of it.
        LibLoc = VB.Right(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\" & ToolName, Length - 3)
		
		' On a different drive, the include line carries the absolute install path.
		If SourceDir <> SaveDir Then
			ToolFile = "*-----------------------------------" & vbCrLf
			ToolFile = ToolFile & ":INCLUDE=" & My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\" & ToolName & vbCrLf
		Else
			
			Length = VB.Len(NewSavePostPath)
			NumberOfBackSlash = 0
			ChrLoc = ""
			For Index = 1 To Length
				Letter = VB.Mid(NewSavePostPath, Index, 1)
				If Letter = "\" Then
					NumberOfBackSlash = NumberOfBackSlash + 1
				End If
			Next 
			' One "..\" step for each backslash after the first. A save path of "D:\Jobs\A.PST"
			' gives a single "..\" step, which leads up to D:\.
			NumberOfBackSlash = NumberOfBackSlash - 1
			For AreLoc = 1 To NumberOfBackSlash
				ChrLoc = ChrLoc & "..\"
			Next 
			ToolFile = "*-----------------------------------" & vbCrLf
			ToolFile = ToolFile & ":INCLUDE="
			' ChrLoc is reused here to hold the whole block (separator, directive and path), which
			' then replaces ToolFile.
			If ChrLoc = "" Then
				ChrLoc = ToolFile & ".\" & LibLoc & vbCrLf
			Else
				ChrLoc = ToolFile & ChrLoc & LibLoc & vbCrLf
			End If
			ToolFile = ChrLoc
		End If
	End Sub
	
	''' <summary>
	''' Fills MillArray slots 1 through 32 with fixed name strings in this order and does not set
	''' slot 0. Code that looks up these names by number depends on this order.
	''' </summary>
	Sub TypeArray()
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
		MillArray(30) = "FANUCT"
		MillArray(31) = "OKUMAL"
		MillArray(32) = "SIEMENST"
	End Sub

    ''' <summary>
    ''' Rebuilds txtHeaderCode from all three cboGlobal members, whichever one fired the event. Any
    ''' earlier header text is replaced by exactly three lines.
    ''' </summary>
    Private Sub cboGlobal_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.SelectedIndexChanged
        Dim Index As Short = cboGlobal.GetIndex(eventSender)

        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal(1).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal(2).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal(3).Text & vbCrLf
    End Sub

    ''' <summary>
    ''' Fills txtHeaderCode with the same three lines when any cboGlobal member gets focus, so the
    ''' preview matches the current values as soon as the user enters the group.
    ''' </summary>
    Private Sub cboGlobal_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.Enter
        Dim Index As Short = cboGlobal.GetIndex(eventSender)

        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal(1).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal(2).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal(3).Text & vbCrLf
    End Sub
    ''' <summary>
    ''' Return moves focus around the group in the cycle 1 → 2 → 3 → 1. The key itself is passed
    ''' through unchanged.
    ''' </summary>
    Private Sub cboGlobal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboGlobal.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cboGlobal.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then
                cboGlobal(2).Focus()
            End If
            If Index = 2 Then
                cboGlobal(3).Focus()
            End If
            If Index = 3 Then
                cboGlobal(1).Focus()
            End If
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        ' KeyAscii is not changed in this handler, so Handled is set only when the typed character
        ' has code 0.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The combo text is used directly as the file extension suffix, so typing "99" with the 2-axis
    ''' option checked gives ":INCLUDE=&lt;install&gt;\MasterLibraryFiles\LATHE.T99". Any other text
    ''' is used as typed. This preview always shows an absolute path and has no separator line or
    ''' trailing vbCrLf, unlike ConvertIncludePath.
    ''' </summary>
    Private Sub cboLatheTools_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboLatheTools.TextChanged
        Dim ToolPath As String
        ToolPath = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles" & "\"
        If opt2Axis.Checked = True Then
            txtMiscCode.Text = ":INCLUDE=" & ToolPath & "LATHE" & ".T" & cboLatheTools.Text
        Else
            txtMiscCode.Text = ":INCLUDE=" & ToolPath & "LATH4AX" & ".T" & cboLatheTools.Text
        End If
    End Sub

    ''' <summary>
    ''' Same preview as the TextChanged handler, so picking an item from the list also refreshes
    ''' txtMiscCode.
    ''' </summary>
    Private Sub cboLatheTools_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboLatheTools.SelectedIndexChanged
        Dim ToolPath As String
        ToolPath = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles" & "\"
        If opt2Axis.Checked = True Then
            txtMiscCode.Text = ":INCLUDE=" & ToolPath & "LATHE" & ".T" & cboLatheTools.Text
        Else
            txtMiscCode.Text = ":INCLUDE=" & ToolPath & "LATH4AX" & ".T" & cboLatheTools.Text
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the same preview when the combo gets focus.
    ''' </summary>
    Private Sub cboLatheTools_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboLatheTools.Enter
        Dim ToolPath As String
        ToolPath = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles" & "\"
        If opt2Axis.Checked = True Then
            txtMiscCode.Text = ":INCLUDE=" & ToolPath & "LATHE" & ".T" & cboLatheTools.Text
        Else
            txtMiscCode.Text = ":INCLUDE=" & ToolPath & "LATH4AX" & ".T" & cboLatheTools.Text
        End If
    End Sub
    ''' <summary>
    ''' Return moves focus to the first optSeq control; other keys pass through unchanged.
    ''' </summary>
    Private Sub cboLatheTools_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboLatheTools.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = System.Windows.Forms.Keys.Return Then
            optSeq(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Replaces the whole header preview with the single METRIC_SHIFT line.
    ''' </summary>
    Private Sub cboMetric_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.SelectedIndexChanged
        Dim Index As Short = cboMetric.GetIndex(eventSender)
        txtHeaderCode.Text = ""
        txtHeaderCode.Text = ":METRIC_SHIFT=" & cboMetric(1).Text & vbCrLf
    End Sub

    Private Sub cboMetric_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.Enter
        Dim Index As Short = cboMetric.GetIndex(eventSender)
        ' While the form shows the Help cursor, entering this combo only resets the cursor to
        ' Default and leaves the header preview untouched.
        If Me.Cursor Is System.Windows.Forms.Cursors.Help Then
            If Index = 1 Then
            End If
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Else
            txtHeaderCode.Text = ""
            ' Writes the METRIC_SHIFT line and then calls LoadHeader.
            txtHeaderCode.Text = txtHeaderCode.Text & ":METRIC_SHIFT=" & cboMetric(1).Text & vbCrLf
            LoadHeader()
        End If
    End Sub

    ''' <summary>
    ''' Regenerates the Bar Puller operation block each time any chkBar box changes state. The block
    ''' is a separator line, then OPERID, then one OPERLIST line for each box that is not unchecked
    ''' (checked boxes 1 to 15 in fixed order), then OPEREND. For example, with only boxes 1 and 6
    ''' checked, the block contains "bar x rapid" and then "bar feed".
    ''' </summary>
    Private Sub chkBar_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBar.CheckStateChanged
        Dim Index As Short = chkBar.GetIndex(eventSender)

        txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
        txtOptionalCode.Text = txtOptionalCode.Text & _
        ":OPERID=Bar Puller" & vbCrLf

        ' The test is "not Unchecked", so a box in the Indeterminate state also adds its line.
        If chkBar(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar x rapid" & vbCrLf
        End If
        If chkBar(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar x depth" & vbCrLf
        End If
        If chkBar(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar z rapid" & vbCrLf
        End If
        If chkBar(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar z depth" & vbCrLf
        End If
        If chkBar(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar z pullout" & vbCrLf
        End If
        If chkBar(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar feed" & vbCrLf
        End If
        If chkBar(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar tool" & vbCrLf
        End If
        If chkBar(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar dwell" & vbCrLf
        End If
        If chkBar(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar type" & vbCrLf
        End If

        ' Boxes 10 to 15 add turret, chuck, tool change and gauge entries to the same block; the
        ' spellings in these strings are written to the output exactly as they stand.
        If chkBar(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=turret rotation" & vbCrLf
        End If
        If chkBar(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=chuck pressure" & vbCrLf
        End If
        If chkBar(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=z tool change" & vbCrLf
        End If
        If chkBar(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBar(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=z guage length" & vbCrLf
        End If
        If chkBar(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=x guage length" & vbCrLf
        End If
        ' OPEREND is always appended, so the block is closed even when no box is checked.
        txtOptionalCode.Text = txtOptionalCode.Text & _
        ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Builds the same block as chkBar_CheckStateChanged when a box gets focus, so the preview is
    ''' current before any box is toggled.
    ''' </summary>
    Private Sub chkBar_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBar.Enter
        Dim Index As Short = chkBar.GetIndex(eventSender)

        txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
        txtOptionalCode.Text = txtOptionalCode.Text & _
        ":OPERID=Bar Puller" & vbCrLf

        If chkBar(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar x rapid" & vbCrLf
        End If
        If chkBar(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar x depth" & vbCrLf
        End If
        If chkBar(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar z rapid" & vbCrLf
        End If
        If chkBar(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar z depth" & vbCrLf
        End If
        If chkBar(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar z pullout" & vbCrLf
        End If
        If chkBar(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar feed" & vbCrLf
        End If
        If chkBar(7).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar tool" & vbCrLf
        End If
        If chkBar(8).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar dwell" & vbCrLf
        End If
        If chkBar(9).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=bar type" & vbCrLf
        End If

        If chkBar(10).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=turret rotation" & vbCrLf
        End If
        If chkBar(11).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=chuck pressure" & vbCrLf
        End If
        If chkBar(12).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=z tool change" & vbCrLf
        End If
        If chkBar(13).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBar(14).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=z guage length" & vbCrLf
        End If
        If chkBar(15).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtOptionalCode.Text = txtOptionalCode.Text & _
             ":OPERLIST=x guage length" & vbCrLf
        End If
        txtOptionalCode.Text = txtOptionalCode.Text & _
        ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Return moves focus to the next box in numeric order, and from box 15 back to box 1. Other
    ''' keys pass through unchanged.
    ''' </summary>
    Private Sub chkBar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkBar.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkBar.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then
                chkBar(2).Focus()
            End If
            If Index = 2 Then
                chkBar(3).Focus()
            End If
            If Index = 3 Then
                chkBar(4).Focus()
            End If
            If Index = 4 Then
                chkBar(5).Focus()
            End If
            If Index = 5 Then
                chkBar(6).Focus()
            End If
            If Index = 6 Then
                chkBar(7).Focus()
            End If
            If Index = 7 Then
                chkBar(8).Focus()
            End If
            If Index = 8 Then
                chkBar(9).Focus()
            End If
            If Index = 9 Then
                chkBar(10).Focus()
            End If
            If Index = 10 Then
                chkBar(11).Focus()
            End If
            If Index = 11 Then
                chkBar(12).Focus()
            End If
            If Index = 12 Then
                chkBar(13).Focus()
            End If
            If Index = 13 Then
                chkBar(14).Focus()
            End If
            If Index = 14 Then
                chkBar(15).Focus()
            End If
            If Index = 15 Then
                chkBar(1).Focus()
            End If
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        ' KeyAscii is never changed here, so Handled is set only for a character with code 0.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub
End Class
