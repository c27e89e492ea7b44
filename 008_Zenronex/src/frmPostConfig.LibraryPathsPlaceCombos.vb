' Builds the library and include references for a saved post configuration, and refills the header
' text from the format combo boxes. ConvertLibraryPath and ConvertIncludePath both compare the
' first character of the application folder with NewSavePostPath. When they differ the result is
' an absolute path under MasterLibraryFiles; when they match it is a relative path that climbs
' with ..\ from the save folder. The results go to the shared NewGeneralLibPath,
' NewMultiTurretLibPath and ToolFile, so NewSavePostPath must be set before either routine runs.
' The combo handlers rewrite txtHeaderCode on every selection or focus, so each event replaces
' what the previous one wrote.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	''' <summary>
	''' WithEvents lets these controls' events be bound with Handles clauses elsewhere in the
	''' partial class.
	''' </summary>
	Public WithEvents cmdFront1SubZPreset As System.Windows.Forms.Button
	Public WithEvents cmdFront1SubXPreset As System.Windows.Forms.Button
	Public WithEvents cmdRear2MainZPreset As System.Windows.Forms.Button
	Public WithEvents cmdRear2MainXPreset As System.Windows.Forms.Button
	Public WithEvents cmdRear2SubZPreset As System.Windows.Forms.Button
	Public WithEvents cmdFront2MainXPreset As System.Windows.Forms.Button
	Public WithEvents cmdFront2MainZPreset As System.Windows.Forms.Button
	Public WithEvents cmdFront2SubZPreset As System.Windows.Forms.Button
	Public WithEvents cmdRear2SubXPreset As System.Windows.Forms.Button
	Public WithEvents txtGeneralLibrary As System.Windows.Forms.TextBox
	Public WithEvents lblGeneralLibrary As System.Windows.Forms.Label
	Public WithEvents lblMultiTurretLib As System.Windows.Forms.Label
	Public WithEvents txtMultiTurretLib As System.Windows.Forms.TextBox
#End Region
	
	Public Sub ConvertLibraryPath()
        Dim Index As Integer
        Dim DriveLetter1, DriveLetter2, tempstring1, tempstring2, tempstring3, tempstring4, tempstring5 As String
        Dim length1, length2, length3, count As Short
        DriveLetter1 = Microsoft.VisualBasic.Left(My.Application.Info.DirectoryPath, 1)
        DriveLetter2 = Microsoft.VisualBasic.Left(NewSavePostPath, 1)
        ' The prefix is added on every call, so NewPostLibPath must hold the unprefixed name each
        ' time this runs.
        NewPostLibPath = ".\" & NewPostLibPath
        length2 = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.LIB")
        length3 = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE_MULTI_TURRET.LIB")
        ' Dropping the first three characters removes a root such as C:\, so
        ' C:\App\MasterLibraryFiles\LATHE.LIB becomes App\MasterLibraryFiles\LATHE.LIB, ready to
        ' follow the ..\ steps.
        tempstring2 = Microsoft.VisualBasic.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.LIB", length2 - 3)
        tempstring3 = Microsoft.VisualBasic.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE_MULTI_TURRET.LIB", length3 - 3)
        ' Only the first character of each path is compared, so any difference there falls back to
        ' the full absolute paths.
        If DriveLetter1 <> DriveLetter2 Then
            NewGeneralLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE.LIB"
            NewMultiTurretLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\LATHE_MULTI_TURRET.LIB"
        Else
            length1 = Len(NewSavePostPath)
            count = 0
            tempstring1 = ""
            tempstring4 = ""
            For Index = 1 To length1
                tempstring5 = Microsoft.VisualBasic.Mid(NewSavePostPath, Index, 1)
                If tempstring5 = "\" Then count = count + 1
            Next Index
            ' One backslash belongs to the drive root, so it is not a level to climb. For example,
            ' C:\Posts\Lathe\my.pst has three backslashes, giving count 2 and
            ' ..\..\App\MasterLibraryFiles\LATHE.LIB.
            count = count - 1
            For Index = 1 To count
                tempstring1 = tempstring1 & "..\"
                tempstring4 = tempstring4 & "..\"
            Next Index
            ' Empty when the save path has at most one backslash, as in C:\my.pst. The relative
            ' path is then anchored with .\ instead.
            If tempstring1 = "" Then
                tempstring1 = ".\" & tempstring2
                tempstring4 = ".\" & tempstring3
            Else
                tempstring1 = tempstring1 & tempstring2
                tempstring4 = tempstring4 & tempstring3
            End If
            NewGeneralLibPath = tempstring1
            NewMultiTurretLibPath = tempstring4
        End If
	End Sub
	
	Public Sub ConvertIncludePath()
        Dim Index As Integer
        Dim DriveLetter1, DriveLetter2, tempstring1, tempstring2, tempstring3, tempstring4 As String
        Dim length1, length3, count As Short
        tempstring4 = ""
        DriveLetter1 = Microsoft.VisualBasic.Left(My.Application.Info.DirectoryPath, 1)
        DriveLetter2 = Microsoft.VisualBasic.Left(NewSavePostPath, 1)
        ' tempstring4 is empty, so the include path is the MasterLibraryFiles folder itself,
        ' ending in a backslash.
        length3 = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\" & tempstring4)
        tempstring3 = Microsoft.VisualBasic.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\" & tempstring4, length3 - 3)
        If DriveLetter1 <> DriveLetter2 Then
            ' ToolFile is assigned rather than appended, so any earlier content is replaced by the
            ' separator and the INCLUDE line.
            ToolFile = "*-----------------------------------" & vbCrLf
            ToolFile = ToolFile & ":INCLUDE=" & My.Application.Info.DirectoryPath & "\MasterLibraryFiles\" & tempstring4 & vbCrLf
        Else
            length1 = Len(NewSavePostPath)
            count = 0
            tempstring1 = ""
            For Index = 1 To length1
                tempstring2 = Microsoft.VisualBasic.Mid(NewSavePostPath, Index, 1)
                If tempstring2 = "\" Then count = count + 1
            Next Index
            ' Same level count as ConvertLibraryPath: backslashes in the save path minus the one
            ' for the root.
            count = count - 1
            For Index = 1 To count
                tempstring1 = tempstring1 & "..\"
            Next Index
            ToolFile = "*-----------------------------------" & vbCrLf
            ToolFile = ToolFile & ":INCLUDE="
            If tempstring1 = "" Then
                tempstring1 = ToolFile & ".\" & tempstring3 & vbCrLf
            Else
                tempstring1 = ToolFile & tempstring1 & tempstring3 & vbCrLf
            End If
            ToolFile = tempstring1
        End If
	End Sub
	
	''' <summary>
	''' Entries are filled from index 1, and index 0 is never set here. Only the first LatheArray
	''' slot is assigned.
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
        MillArray(30) = "FANUCT"
        MillArray(31) = "OKUMAL"
        LatheArray(1) = "SIEMENST"
	End Sub
	
	''' <summary>
	''' The index is not used: whichever combo changes, all three values are re-read, so the header
	''' always holds the three G_ lines in this order.
	''' </summary>
	Private Sub cboGlobal_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.SelectedIndexChanged
		Dim index As Short = cboGlobal.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal(1).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal(2).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal(3).Text & vbCrLf
	End Sub
	
	Private Sub cboGlobal_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.Enter
		Dim index As Short = cboGlobal.GetIndex(eventSender)
		
		txtHeaderCode.Text = ""
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal(1).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal(2).Text & vbCrLf
		txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal(3).Text & vbCrLf
	End Sub
	
	Private Sub cboGlobal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboGlobal.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim index As Short = cboGlobal.GetIndex(eventSender)
		
		' If the user presses the enter key, move the focus.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' These are separate Ifs, but index does not change between them, so only one fires.
			' Enter moves focus 1 to 2, 2 to 3 and 3 back to 1.
			If index = 1 Then
				cboGlobal(2).Focus()
			End If
			If index = 2 Then
				cboGlobal(3).Focus()
			End If
			If index = 3 Then
				cboGlobal(1).Focus()
			End If
		End If
		
		' The character is written back unchanged, and the key is marked handled only when its
		' code is zero.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    Private Sub cboMetric_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.SelectedIndexChanged
        Dim Index As Short = cboMetric.GetIndex(eventSender)

        txtHeaderCode.Text = ""
        ' This replaces the whole header text, so any G_ lines written by the cboGlobal handlers
        ' are dropped.
        txtHeaderCode.Text = ":METRIC_SHIFT=" & cboMetric(1).Text & vbCrLf

    End Sub

    Private Sub cboMetric_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.Enter
        Dim Index As Short = cboMetric.GetIndex(eventSender)
        ' While the Help cursor is active, entering the combo only restores the default cursor and
        ' leaves the header text untouched.
        If Me.Cursor Is Cursors.Help Then
            If Index = 1 Then

            End If
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Else
            txtHeaderCode.Text = ""
            txtHeaderCode.Text = txtHeaderCode.Text & ":METRIC_SHIFT=" & cboMetric(1).Text & vbCrLf
            ' LoadHeader runs only after the METRIC_SHIFT line has been written, and only outside
            ' Help cursor mode.
            LoadHeader()
        End If
    End Sub

End Class
