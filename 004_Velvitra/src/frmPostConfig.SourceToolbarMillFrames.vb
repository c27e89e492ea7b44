' Part of frmPostConfig that does four jobs: checking a source file's library and include
' references, enabling editor menus from registry lookups, running the toolbar commands, and
' building operation blocks in the mill and drill code boxes when a frame is clicked. CheckSource
' loads the file at Path into the shared SaveFiles buffer and scans it. For each :LIBRARY= or
' :INCLUDE= line it hands the text to FileExists, ChangePaths or FilesExist through the shared
' CommandPath and SPath fields. Those routines report back through BadPath, and a value of 1 makes
' CheckSource reread and rescan from the start. The frame handlers only read checkbox states and
' rewrite one text box each.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Loads the whole source into SaveFiles from index 1 and ends it with a "Done" sentinel. It
    ''' then walks the lines until that sentinel or until a path check sets BadPath to 1 or 2.
    ''' </summary>
    Public Sub CheckSource()
' Reached again by GoTo Top when BadPath is 1. This rereads the file at Path and rescans from the
' first line.
Top:
        '   Checks for proper source

        Dim Count As Integer
        Dim FileLine As String
        Dim SFirst As Integer

        ' Blanks every slot first, so lines left from an earlier, longer pass (including one made
        ' through GoTo Top) do not linger after the new sentinel.
        For Count = 1 To 10000
            SaveFiles(Count) = ""
        Next Count

         On Error GoTo PostErr

        SFirst = 1

        ' Always uses file number 1, which the PostErr handler closes, so an error partway through
        ' reading does not leave it open.
        FileOpen(1, Path, OpenMode.Input)
         
        Do Until EOF(1)
            FileLine = LineInput(1)
            SaveFiles(SFirst) = FileLine
            SFirst = SFirst + 1
        Loop
        FileClose(1)

        ' Marks the end of the loaded lines. A 3-line file fills SaveFiles(1) to SaveFiles(3) and
        ' puts "Done" in SaveFiles(4). A source line that is literally Done would also end the
        ' scan there.
        SaveFiles(SFirst) = "Done"

        ' Cleared before the scan so a status left from an earlier pass cannot stop or restart
        ' this one.
        BadPath = 0

         On Error GoTo PostErr

        For Count = 1 To 10000
            ' LineCount ends up holding the index of the sentinel, or of the line where a bad path
            ' stopped the scan.
            LineCount = Count
            If SaveFiles(Count) = "Done" Then Exit For
            ' The test is case sensitive and exactly 9 characters long, so the path text starts at
            ' character 10.
            If VB.Left(SaveFiles(Count), 9) = ":LIBRARY=" Then
                ' CommandPath keeps the whole line, prefix included, upper-cased. FilesExist later
                ' strips the first 9 characters to get the path.
                CommandPath = UCase(SaveFiles(Count))
                SPath = CommandPath

                '               DOS style path
                If Mid(SaveFiles(Count), 10, 1) = "." Then
                    ' A path whose first character is a dot goes to FileExists, and the whole
                    ' check then ends. Library or include lines after this one are not examined.
                    BadPath = 0
                    FileExists()
                    Exit Sub
                End If
                '               UNC style path
                If Mid(SaveFiles(Count), 11, 1) <> ":" Then
                    ' Character 11 is the second character of the path. ":LIBRARY=C:\LIB\MILL.LIB"
                    ' has a colon there and goes to FilesExist, while ":LIBRARY=\\SRV\MILL.LIB"
                    ' has a backslash and goes to ChangePaths.
                    ChangePaths()
                    ' Either BadPath value stops the scan. Only a value of 1 leads to the restart
                    ' below, and a value of 2 simply ends the sub.
                    If BadPath = 1 Then Exit For
                    If BadPath = 2 Then Exit For
                Else
                    FilesExist()
                    If BadPath = 1 Then Exit For
                    If BadPath = 2 Then Exit For
                End If
            End If
            ' Same handling as :LIBRARY=, since ":INCLUDE=" is also 9 characters and its path
            ' likewise starts at character 10.
            If VB.Left(SaveFiles(Count), 9) = ":INCLUDE=" Then
                CommandPath = UCase(SaveFiles(Count))
                SPath = CommandPath

                '               DOS style path
                If Mid(SaveFiles(Count), 10, 1) = "." Then
                    BadPath = 0
                    FileExists()
                    Exit Sub
                End If
                '               UNC style path
                If Mid(SaveFiles(Count), 11, 1) <> ":" Then
                    ChangePaths()
                    If BadPath = 1 Then Exit For
                    If BadPath = 2 Then Exit For
                Else
                    FilesExist()
                    If BadPath = 1 Then Exit For
                    If BadPath = 2 Then Exit For
                End If
            End If
        Next Count

        ' A missing file reported with BadPath 1 restarts the whole read and scan, so each bad
        ' reference is checked again against the file as it now stands.
        If BadPath = 1 Then GoTo Top

        Exit Sub
' Any error in the read or scan closes file 1 and shows only the error number.
PostErr:
        FileClose(1)
        MsgBox(Err.Number, MsgBoxStyle.Critical, "CheckSource")
    End Sub

    ''' <summary>
    ''' Takes the path from CommandPath and checks it with Dir. It sets SourcePath and GenName, and
    ''' when nothing is found it sets BadPath to 1 and opens the frmPath dialog.
    ''' </summary>
    Public Sub FilesExist()
        '   Checks for existence of filename in SourcePath variable
        On Error GoTo PostErr
        Dim Count1 As Integer
        Dim FoundIt As String
        Dim NewLength As Integer
        Dim NewString As String

        NewLength = Len(CommandPath)
        NewString = VB.Left(CommandPath, 1)
        ' Keeps everything after the 9-character prefix. ":LIBRARY=C:\X\MILL.LIB" has length 22,
        ' so the rightmost 13 characters, "C:\X\MILL.LIB", remain.
        NewString = CStr(VB.Right(CommandPath, NewLength - 9))
        ' Dir returns the name of a matching file, or an empty string when nothing matches. An
        ' empty result is what marks the path as missing.
        FoundIt = Dir(NewString)
        Count1 = 0
        SourcePath = UCase(NewString)

        '   Figure out which general file we are dealing with

        GenName = ""
        ' Picks the general file by its suffix. A path ending in neither name leaves GenName
        ' empty.
        If VB.Right(SourcePath, 8) = "MILL.LIB" Then GenName = "MILL.LIB"
        If VB.Right(SourcePath, 9) = "LATHE.LIB" Then GenName = "LATHE.LIB"

CheckFound:
        ' When nothing was found, frmPath is shown modally with SPath, the full upper-cased
        ' command line including its prefix. Setting BadPath to 1 makes CheckSource start over
        ' once the dialog closes.
        If FoundIt = "" Then
            BadPath = 1
            frmPath.txtRename.Text = SPath
            frmPath.ShowDialog()
        End If
        Exit Sub
PostErr:
        ' Error 52 and any other error are treated as a missing file.
        If Err.Number = 52 Then
            ' Clearing the error and blanking FoundIt sends the flow back through CheckFound, so
            ' an error here ends in the same missing-file dialog.
            Err.Clear()
            FoundIt = ""
            '       Path bad - No file extension so 
            '       display name and actual file - Let user rename file - Throw away path
            GoTo CheckFound
        Else
            Err.Clear()
            FoundIt = ""
            GoTo CheckFound
        End If
    End Sub

    ''' <summary>
    ''' Disables the editor and help menus first and then enables each one only when its registry
    ''' lookup returned a non-empty path. A menu whose lookup finds nothing therefore stays off.
    ''' </summary>
    Public Sub RegQuerys()

        ' Must run before the MPS help check below, because that check also needs AdobePath.
        AdobeRegistryQuery()

        '   Set MPS Editor and help initially to false until we can verify they are installed
        mnuMPSEditor(1).Enabled = False
        mnuMPSEditor(2).Enabled = False

        '   Set EDM  Editor and help initially to false
        mnuEDMEditor(1).Enabled = False
        mnuEDMEditor(2).Enabled = False
        mnuEDMEditor(3).Enabled = False

        '   Set EC Editor - Doesn't need to be installed
        '   We are putting the EC Editor on the disk 
        '   with the main program at startup
        mnuECEditor.Enabled = True
        ' The EC editor path is built from the program's own folder. It is not checked for
        ' existence here, and its menu stays enabled regardless.
        ECEditorPath = My.Application.Info.DirectoryPath & "\EC Editor\EC_edit.exe"

        '   Check for MPS Editor and Shifted help
        RegistryQuery()
        If MPSEditorPath <> "" Then mnuMPSEditor(1).Enabled = True
        ' The MPS help menu needs both a help path and a non-empty AdobePath.
        If MPSHelpPath <> "" And AdobePath <> "" Then mnuMPSEditor(2).Enabled = True

        '   Check for EDM Editor and EDM Setup Editor and help
        EDMRegistryQuery()
        If EDMEditorPath <> "" Then mnuEDMEditor(1).Enabled = True
        If EDMEditorSetupPath <> "" Then mnuEDMEditor(2).Enabled = True
        If EDMHelpPath <> "" Then mnuEDMEditor(3).Enabled = True
    End Sub
    ''' <summary>
    ''' Dispatches on the clicked item's Text, so each Case string must match a toolbar button's
    ''' caption exactly.
    ''' </summary>
    Private Sub tbrToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tbrToolBar.ItemClicked
        Dim btnButton As System.Windows.Forms.ToolStripItem = e.ClickedItem
        Dim Msg As Short
        Dim F As Integer
        Dim F1 As Integer

        Select Case btnButton.Text
            Case "Close"
                ' Yes saves before continuing, No continues without saving, and Cancel, or any
                ' other answer, leaves everything unchanged. Open Source and Delete Source use the
                ' same pattern.
                Msg = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "")
                If MsgBoxResult.Yes = Msg Then
                    SaveFile()
                    ' TestDirectory, when set, replaces the program folder as the place post.exe
                    ' is started from.
                    If TestDirectory = "" Then Direct = My.Application.Info.DirectoryPath _
                    Else Direct = TestDirectory
                    ' Keeps only the first two characters, so "C:\Apps\Post" becomes "C:".
                    Direct = VB.Left(Direct, 2)
                    ' Starts post.exe as a separate process with normal focus. The process id
                    ' returned in F is not used afterwards.
                    If TestDirectory = "" Then F = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus) _
                    Else F = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
                    Exit Sub
                ElseIf MsgBoxResult.No = Msg Then
                    If TestDirectory = "" Then Direct = My.Application.Info.DirectoryPath _
                    Else Direct = TestDirectory
                    Direct = VB.Left(Direct, 2)
                    If TestDirectory = "" Then F = Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath & "\post.exe"), AppWinStyle.NormalFocus) _
                    Else F = Shell(System.IO.Path.GetFullPath(TestDirectory & "\post.exe"), AppWinStyle.NormalFocus)
                    Exit Sub
                Else
                    Exit Sub
                End If

            Case "Open Source"
                Msg = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "")
                If MsgBoxResult.Yes = Msg Then
                    SaveFile()
                    OpenFile()
                    Exit Sub
                ElseIf MsgBoxResult.No = Msg Then
                    OpenFile()
                    Exit Sub
                Else
                    Exit Sub
                End If

            Case "Save Source"
                ' A source built from the external template is written through SaveFileAs. Every
                ' other source goes through SaveFile.
                If Template = "EXTERNAL_TEMPLATE" Then
                    SaveFileAs()
                Else
                    SaveFile()
                End If

            Case "Delete Source"
                Msg = MsgBox(Msg34 & " ( " & Text & " )", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNoCancel, "")
                If MsgBoxResult.Yes = Msg Then
                    SaveFile()
                    ' frmDelete is shown modelessly, so this handler returns at once.
                    frmDelete.Show()
                    Exit Sub
                ElseIf MsgBoxResult.No = Msg Then
                    frmDelete.Show()
                    Exit Sub
                Else
                    Exit Sub
                End If

            ' The Print button has no action.
            Case "Print"

            Case "Cut"
                CutFile()

            Case "Copy"
                ' With nothing selected, the clipboard is left as it was instead of being cleared.
                If txtWindow.SelectedText = "" Then Exit Sub
                My.Computer.Clipboard.Clear()
                My.Computer.Clipboard.SetText(txtWindow.SelectedText)

            Case "Paste"
                PasteFile()

            Case "Undo"
                ' Undolist acts as a stack whose top is the last non-empty slot before the first
                ' empty one. With slots 0 and 1 set to "a" and "b" and slot 2 empty, the loop
                ' stops at F1 = 2, puts "b" in the window and clears slot 1.
                For F1 = 0 To 20

                    ' An empty slot 0 means there is nothing to undo. Because this test runs
                    ' first, F1 - 1 is never -1 below. When all slots 0 to 20 are filled, no slot
                    ' is empty and nothing is restored.
                    If Undolist(0) = "" Then Exit Sub

                    If Undolist(F1) = "" Then
                        txtWindow.Text = Undolist(F1 - 1)
                        Undolist(F1 - 1) = ""
                        Exit Sub
                    End If
                Next F1

            Case "Item Help"
                ' Puts the form into What's This help mode so the next control clicked shows its
                ' help.
                VB6.WhatsThisMode(Me)
        End Select
    End Sub
    ''' <summary>
    ''' Each click replaces txtMillCode with a new block: a separator line, the :OPERID line, one
    ''' :OPERLIST line per checked box in index order, then :OPEREND. Every line ends with
    ''' vbNewLine, the last one included.
    ''' </summary>
    Private Sub _fra2Axis_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_1.MouseClick
        txtMillCode.Text = "*-----------------------------------" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_POCKET" & vbNewLine
        ' With Option Strict Off, CheckState is read as a Boolean: Unchecked (0) adds nothing,
        ' while Checked and Indeterminate both add the line. With boxes 1 and 3 checked, the block
        ' gets "abs inc" and then "coolant".
        If chkPocket(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkPocket(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkPocket(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkPocket(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkPocket(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' Same block layout as the pocket frame, driven by the chkLace boxes, and it overwrites any
    ''' block already in txtMillCode.
    ''' </summary>
    Private Sub _fra2Axis_3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_3.MouseClick

        txtMillCode.Text = "*-----------------------------------" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_LACE" & vbNewLine
        If chkLace(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkLace(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkLace(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkLace(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkLace(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbNewLine

    End Sub
    ''' <summary>
    ''' The profile block uses seven boxes. Its first two options come before the abs inc through y
    ''' tool change options, so the indices do not line up with the other 2-axis frames.
    ''' </summary>
    Private Sub _fra2Axis_2_MouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_2.MouseClick
        txtMillCode.Text = "*-----------------------------------" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_PROFILE" & vbNewLine
        If chkProfile(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=machine compensation" & vbNewLine
        If chkProfile(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=display tool offset" & vbNewLine
        If chkProfile(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkProfile(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkProfile(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkProfile(6).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkProfile(7).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' Same five options as pocket and lace, read from chkMisc, and it overwrites txtMillCode.
    ''' </summary>
    Private Sub _fra2Axis_4_MouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_4.MouseClick
        txtMillCode.Text = "*-----------------------------------" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MISC" & vbNewLine
        If chkMisc(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkMisc(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkMisc(3).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkMisc(4).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkMisc(5).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' The macro block has only two options, both about work coordinates.
    ''' </summary>
    Private Sub _fra2Axis_5_MouseClick1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fra2Axis_5.MouseClick
        txtMillCode.Text = "*-----------------------------------" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MACRO" & vbNewLine
        If chkMacro(1).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=using work coord" & vbNewLine
        If chkMacro(2).CheckState Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbNewLine
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' The 3D frames write to txtMill3DCode instead of txtMillCode. Clicking any of them discards
    ''' the block left by the previous one.
    ''' </summary>
    Private Sub _fraMillSlice_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillSlice_1.MouseClick
        txtMill3DCode.Text = "*-----------------------------------" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_SLICE_CUT" & vbNewLine
        If chkSlice(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkSlice(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkSlice(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkSlice(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkSlice(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbNewLine

    End Sub
    ''' <summary>
    ''' Same layout as the slice block, using the chkUV boxes.
    ''' </summary>
    Private Sub _fraMillUV_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillUV_1.MouseClick
        txtMill3DCode.Text = "*-----------------------------------" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_UV_CUT" & vbNewLine
        If chkUV(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkUV(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkUV(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkUV(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkUV(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' Same layout as the slice block, using the chkCurve boxes.
    ''' </summary>
    Private Sub _fraMillCurve_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillCurve_1.MouseClick
        txtMill3DCode.Text = "*-----------------------------------" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_CURVE_CUT" & vbNewLine
        If chkCurve(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkCurve(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkCurve(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkCurve(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkCurve(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbNewLine

    End Sub
    ''' <summary>
    ''' Same layout as the slice block, using the chkFree boxes.
    ''' </summary>
    Private Sub _fraMillFree_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillFree_1.MouseClick
        txtMill3DCode.Text = "*-----------------------------------" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_FREEFORM_CUT" & vbNewLine
        If chkFree(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkFree(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkFree(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkFree(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkFree(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbNewLine


    End Sub
    ''' <summary>
    ''' Same layout as the slice block, using the chkRough boxes.
    ''' </summary>
    Private Sub _fraMillRough_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillRough_1.MouseClick
        txtMill3DCode.Text = "*-----------------------------------" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_ROUGH_CUT" & vbNewLine
        If chkRough(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkRough(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkRough(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkRough(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkRough(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbNewLine

    End Sub
    ''' <summary>
    ''' Same layout as the slice block, using the chkTopo boxes.
    ''' </summary>
    Private Sub _fraMillTopo_1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _fraMillTopo_1.MouseClick
        txtMill3DCode.Text = "*-----------------------------------" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_TOPO_CUT" & vbNewLine
        If chkTopo(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkTopo(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkTopo(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkTopo(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkTopo(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbNewLine
    End Sub
    ''' <summary>
    ''' Same layout as the slice block, using the chkPencil boxes.
    ''' </summary>
    Private Sub fraPencilCut_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPencilCut.MouseClick

        txtMill3DCode.Text = "*-----------------------------------" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_PENCIL_CUT" & vbNewLine
        If chkPencil(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkPencil(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkPencil(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkPencil(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkPencil(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbNewLine

    End Sub
    ''' <summary>
    ''' Writes to txtDrillCode, and unlike the other frames it always adds an :OPERSUB=DRILLING line
    ''' after :OPERID and before any :OPERLIST lines.
    ''' </summary>
    Private Sub fraOperDrill_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraOperDrill.MouseClick
        txtDrillCode.Text = "*-----------------------------------" & vbNewLine
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbNewLine
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=DRILLING" & vbNewLine
        If chkDrill(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbNewLine
        If chkDrill(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbNewLine
        If chkDrill(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbNewLine
        If chkDrill(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbNewLine
        If chkDrill(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbNewLine
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbNewLine

    End Sub
End Class
