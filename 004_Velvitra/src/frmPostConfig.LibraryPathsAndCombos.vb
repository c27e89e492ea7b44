' Turns choices on the post configuration form into text: library and include paths written
' relative to where the post file is saved, and header, tool-include and boring-cycle blocks shown
' in the form's text boxes. ConvertLibraryPath and ConvertIncludePath read NewSavePostPath and the
' application folder. They write NewGeneralLibPath, NewProbeLibPath and ToolFile, using an
' absolute path when the first characters differ and a chain of "..\" steps when they match. The
' combo and check-box handlers rebuild their target text box from scratch each time they fire, so
' its text matches the current control states and does not accumulate. ToolFile is written both by
' the tool combo handlers and by ConvertIncludePath, so whichever runs last decides what it holds.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.math
Imports System.IO
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can bind event handlers to these radio buttons.
    ''' </summary>
    Protected WithEvents _optYAxis_1 As System.Windows.Forms.RadioButton
    Protected WithEvents _optYAxis_2 As System.Windows.Forms.RadioButton
    Protected WithEvents _optYAxis_3 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Sets NewGeneralLibPath, and NewProbeLibPath when probing is checked, to the library location
    ''' as seen from the folder of NewSavePostPath. NewSavePostPath must already hold the full save
    ''' path, including the file name, before this is called.
    ''' </summary>
    Public Sub ConvertLibraryPath()

        Dim TempString As String
        Dim TempNewGeneralLibPath As String
        Dim ChrString As String
        Dim NewSaveDriveString As String
        Dim DefaultDriveString As String
        Dim DirLength As Short
        Dim LoopCounter As Short
        Dim SlidingStringPosition As Short
        Dim NumberOfSlashes As Short
        Dim StartPosition As Short
        Dim EndOfPath As Short

        ' Only the first character of each path is compared, which for paths like "C:\..." is the
        ' drive letter. A relative path cannot cross drives, so on a mismatch the absolute form is
        ' used instead.
        DefaultDriveString = VB.Left(My.Application.Info.DirectoryPath, 1)
        NewSaveDriveString = VB.Left(NewSavePostPath, 1)

        ' The ".\" is prepended on every call, so calling this twice on the same value gives
        ' ".\.\".
        NewPostLibPath = ".\" & NewPostLibPath

        ' Keeping the last length-minus-3 characters drops the "X:\" root. For example,
        ' "C:\Velvitra\MasterLibraryFiles\MILL.LIB" becomes
        ' "Velvitra\MasterLibraryFiles\MILL.LIB", ready to be put after the climb out of the
        ' post's folder.
        StartPosition = Len(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\MILL.LIB")
        TempNewGeneralLibPath = VB.Right(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\MILL.LIB", (StartPosition - 3))

        If DefaultDriveString <> NewSaveDriveString Then

            'NOTE TOOLBAR SAVE IS CONDITIONED TO HAVE PATH SAVED AS SUCH

            NewGeneralLibPath = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\MILL.LIB"

            If chkProbe.Checked = True Then
                ' When the probe box is unchecked, NewProbeLibPath is not touched here in either
                ' branch and keeps its previous value.
                NewProbeLibPath = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\VELVITRA_PROBE.LIB"
            End If

        Else
            'DO EXACTLY WHAT WAS DONE WHEN READING CONF FILE MILL.LIB PATH FOR FILE LOCATION
            'BUT THIS TIME (IF OK) IT APPLIES TO NEW LOCATION

            DirLength = Len((NewSavePostPath))
            'MAKE INITIAL TEST TO DETERMINE IF IT IS A DIRECTORY CHARACTER "\"
            LoopCounter = 0
            TempString = ""
            ChrString = ""
            ' Counts every backslash in the save path. The count becomes the number of folder
            ' levels to climb once the one before the file name is removed.
            For SlidingStringPosition = 1 To DirLength
                TempString = Mid(NewSavePostPath, SlidingStringPosition, 1)
                If TempString = "\" Then
                    LoopCounter = LoopCounter + 1
                End If

            Next SlidingStringPosition

            ' NewSavePostPath is taken as a full file path, so the last backslash is the one
            ' before the file name and is not a level to climb. For
            ' "C:\MachinePosts\Main\VELVITRA.MLL" there are 3 backslashes, giving "..\..\",
            ' which leads from the post's folder back to C:\. With no backslash at all the count
            ' is -1 and the loop below does not run.
            NumberOfSlashes = LoopCounter - 1

            For LoopCounter = 1 To NumberOfSlashes
                ChrString = ChrString & "..\"

            Next LoopCounter

            'TEST TO SEE IF NO SLASHES HAVE BEEN ADDED (IE IN ROOT FOLDER)
            'IF NOT ADD THE LOADED PATHNAME (i.e. C:\MACHINEPOSTS\MAIN\VELVITRA.MLL)

            If ChrString = "" Then
                'GETS LOADED PATH LIKE C:\MACHINEPOSTS\MAIN\VELVITRA.MLL
                ChrString = ".\" & TempNewGeneralLibPath
                ' Reached when the save path has exactly one backslash, as in "C:\VELVITRA.MLL".
                ' The post then sits in the drive root, so the result is
                ' ".\Velvitra\MasterLibraryFiles\MILL.LIB" for an application in C:\Velvitra.
                NewGeneralLibPath = ChrString
            Else
                'GETS LOADED PATH LIKE ..C:\MACHINEPOSTS\MAIN\VELVITRA.MLL
                ChrString = ChrString & TempNewGeneralLibPath
                ' With the application in C:\Velvitra and the post at
                ' "C:\MachinePosts\Main\VELVITRA.MLL", this gives
                ' "..\..\Velvitra\MasterLibraryFiles\MILL.LIB".
                NewGeneralLibPath = ChrString
            End If

            If chkProbe.Checked = True Then

                'DO SAME THING FOR PROBE LIB PATH
                EndOfPath = Len(ChrString)
                ' "MILL.LIB" is eight characters and ends both the ".\" and the "..\" forms.
                ' Cutting 8 leaves the folder with its trailing backslash, so the probe library is
                ' taken from the same folder.
                NewProbeLibPath = VB.Left(ChrString, EndOfPath - 8)
                NewProbeLibPath = NewProbeLibPath & "VELVITRA_PROBE.LIB"

            End If

        End If


    End Sub

    ''' <summary>
    ''' Builds ToolFile as a separator line plus an ":INCLUDE=" line that points at the tool file
    ''' chosen in cboMillTools. The same drive test and backslash count as ConvertLibraryPath make
    ''' that path absolute or relative to NewSavePostPath's folder.
    ''' </summary>
    Public Sub ConvertIncludePath()
        Dim TempString As String
        Dim TempNewGeneralLibPath As String
        Dim ChrString As String
        Dim NewSaveDriveString As String
        Dim DefaultDriveString As String
        Dim ToolString As String
        Dim DirLength As Short
        Dim LoopCounter As Short
        Dim SlidingStringPosition As Short
        Dim NumberOfSlashes As Short
        Dim StartPosition As Short

        ToolString = ""
        ' Only "32" and "99" pick a file. Any other text leaves ToolString empty, and the include
        ' path then ends at the MasterLibraryFiles folder itself.
        If cboMillTools.Text = "32" Then
            ToolString = "MILL.T32"
        End If
        If cboMillTools.Text = "99" Then
            ToolString = "MILL.T99"
        End If

        DefaultDriveString = VB.Left(My.Application.Info.DirectoryPath, 1)
        NewSaveDriveString = VB.Left(NewSavePostPath, 1)

        StartPosition = Len(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\" & ToolString)
        ' The same three-character strip as for MILL.LIB removes the drive root so the relative
        ' climb can be put in front of it.
        TempNewGeneralLibPath = VB.Right(My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\" & ToolString, (StartPosition - 3))

        ' Unlike ConvertLibraryPath, NewPostLibPath is not touched here.
        If DefaultDriveString <> NewSaveDriveString Then
            'NOTE TOOLBAR SAVE IS CONDITIONED TO HAVE PATH SAVED AS SUCH

            ToolFile = "*-----------------------------------" & vbCrLf
            ' On a different drive the include points at the absolute application path, the same
            ' text the tool combo handlers produce.
            ToolFile = ToolFile & ":INCLUDE=" & My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\" & ToolString & vbCrLf
        Else
            DirLength = Len((NewSavePostPath))
            'MAKE INITIAL TEST TO DETERMINE IF IT IS A DIRECTORY CHARACTER "\"
            LoopCounter = 0
            TempString = ""
            ChrString = ""
            For SlidingStringPosition = 1 To DirLength
                TempString = Mid(NewSavePostPath, SlidingStringPosition, 1)
                If TempString = "\" Then
                    LoopCounter = LoopCounter + 1
                End If

            Next SlidingStringPosition

            ' One fewer than the backslash count, because the last backslash comes before the
            ' post's file name. "C:\A\B\P.MLL" gives 3 and so two "..\" steps.
            NumberOfSlashes = LoopCounter - 1

            For LoopCounter = 1 To NumberOfSlashes
                ChrString = ChrString & "..\"

            Next LoopCounter

            ' ToolFile is replaced outright here, overwriting whatever the cboMillTools handlers
            ' last stored.
            ToolFile = "*-----------------------------------" & vbCrLf
            ToolFile = ToolFile & ":INCLUDE="

            If ChrString = "" Then
                ToolFile = ToolFile & ".\" & TempNewGeneralLibPath & vbCrLf
            Else
                ' ChrString is reused to hold the whole block before it is copied back into
                ' ToolFile.
                ChrString = ToolFile & ChrString & TempNewGeneralLibPath & vbCrLf
                ToolFile = ChrString
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills MillArray positions 1 to 31 with fixed codes and never assigns position 0. MillArray
    ''' therefore needs an upper bound of at least 31 and must be filled before any search of its
    ''' contents.
    ''' </summary>
    Public Sub TypeArray()


        'SELECT CONTENTS OF ARRAY TO SEARCH FOR STRING IN 
        'TypeString Variable EG STANDARD,ABM,etc

        ''Array Positioning For Source Read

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

        ' These last three codes continue the numbering after position 28, so any loop over the
        ' array has to run to 31 to reach them.
        MillArray(29) = "FADALM"
        MillArray(30) = "FANUCT"
        MillArray(31) = "OKUMAL"

    End Sub
    ''' <summary>
    ''' The three global combos are read by fixed item numbers, so the header text always lists all
    ''' three settings in the same order, whichever combo changed.
    ''' </summary>
    Private Sub cboGlobal_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.SelectedIndexChanged
        Dim Index As Short = cboGlobal.GetIndex(eventSender)
        txtHeaderCode.Text = ""

        txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal.Item(1).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal.Item(2).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal.Item(3).Text & vbCrLf

    End Sub

    ''' <summary>
    ''' Entering any of the three combos rebuilds the same three lines, so the preview is current
    ''' even before a selection changes.
    ''' </summary>
    Private Sub cboGlobal_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGlobal.Enter
        Dim Index As Short = cboGlobal.GetIndex(eventSender)

        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_LEFT_PLACES=" & cboGlobal.Item(1).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_RIGHT_PLACES=" & cboGlobal.Item(2).Text & vbCrLf
        txtHeaderCode.Text = txtHeaderCode.Text & ":G_INT_LEFT_PLACES=" & cboGlobal.Item(3).Text & vbCrLf

    End Sub

    ''' <summary>
    ''' Enter moves focus around the three combos in a ring, 1 to 2 to 3 and back to 1. Keys.Return
    ''' has the value 13, the carriage-return character code.
    ''' </summary>
    Private Sub cboGlobal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboGlobal.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = cboGlobal.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then cboGlobal.Item(2).Focus()
            If Index = 2 Then cboGlobal.Item(3).Focus()
            If Index = 3 Then cboGlobal.Item(1).Focus()
        End If
        ' The character goes back unchanged, and the key is swallowed only when its code is 0.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' This replaces the whole header preview with the single metric line, clearing any global
    ''' place lines shown before. Unlike the Enter handler, it does not call LoadHeader.
    ''' </summary>
    Private Sub cboMetric_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.SelectedIndexChanged
        Dim Index As Short = cboMetric.GetIndex(eventSender)

        txtHeaderCode.Text = ""
        txtHeaderCode.Text = ":METRIC_SHIFT=" & cboMetric.Item(1).Text & vbCrLf

    End Sub

    Private Sub cboMetric_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMetric.Enter
        Dim Index As Short = cboMetric.GetIndex(eventSender)

        ' In help mode, entering the combo only resets the cursor to default and returns, without
        ' rebuilding the header or calling LoadHeader.
        If Me.Cursor Is Cursors.Help Then     'SHOWS HELP MESSAGES
            If Index = 1 Then
            End If
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        txtHeaderCode.Text = ""
        txtHeaderCode.Text = txtHeaderCode.Text & ":METRIC_SHIFT=" & cboMetric.Item(1).Text & vbCrLf
        ' LoadHeader runs after the preview text is set.
        LoadHeader()

    End Sub


    ''' <summary>
    ''' The TextChanged, SelectedIndexChanged and Enter handlers for cboMillTools all do the same
    ''' work. txtMiscCode gets the preview, ToolFile gets an absolute include of the matching MILL.T
    ''' file, and ToolNumber gets the matching tool number.
    ''' </summary>
    Private Sub cboMillTools_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMillTools.TextChanged

        Dim ToolPath As String = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\"

        txtMiscCode.Text = "*-----------------------------------" & vbCrLf
        ToolFile = "*-----------------------------------" & vbCrLf

        ' The preview line is left open at "MILL.T". With text other than "32" or "99" it stays
        ' without a suffix or line break, ToolFile holds only the separator, and ToolNumber keeps
        ' its earlier value.
        txtMiscCode.Text = txtMiscCode.Text & ":INCLUDE=" & ToolPath & "MILL.T"

        If cboMillTools.Text = "32" Then
            txtMiscCode.Text = txtMiscCode.Text & "32" & vbCrLf
            ToolNumber = "T32"
            ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T32" & vbCrLf
        End If
        If cboMillTools.Text = "99" Then
            txtMiscCode.Text = txtMiscCode.Text & "99" & vbCrLf
            ToolNumber = "T99"
            ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T99" & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Same work as the TextChanged handler, so picking from the list updates the preview and
    ''' ToolFile even if the text event does not fire.
    ''' </summary>
    Private Sub cboMillTools_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMillTools.SelectedIndexChanged

        Dim ToolPath As String = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\"

        txtMiscCode.Text = "*-----------------------------------" & vbCrLf
        ToolFile = "*-----------------------------------" & vbCrLf

        txtMiscCode.Text = txtMiscCode.Text & ":INCLUDE=" & ToolPath & "MILL.T"

        If cboMillTools.Text = "32" Then
            txtMiscCode.Text = txtMiscCode.Text & "32" & vbCrLf
            ToolNumber = "T32"
            ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T32" & vbCrLf
        End If
        If cboMillTools.Text = "99" Then
            txtMiscCode.Text = txtMiscCode.Text & "99" & vbCrLf
            ToolNumber = "T99"
            ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T99" & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Entering the combo rebuilds the same values, so ToolFile holds the absolute include again
    ''' even if ConvertIncludePath made it relative earlier.
    ''' </summary>
    Private Sub cboMillTools_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMillTools.Enter

        Dim ToolPath As String = My.Application.Info.DirectoryPath & "\" & "MasterLibraryFiles\"

        txtMiscCode.Text = "*-----------------------------------" & vbCrLf
        ToolFile = "*-----------------------------------" & vbCrLf

        txtMiscCode.Text = txtMiscCode.Text & ":INCLUDE=" & ToolPath & "MILL.T"

        If cboMillTools.Text = "32" Then
            txtMiscCode.Text = txtMiscCode.Text & "32" & vbCrLf
            ToolNumber = "T32"
            ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T32" & vbCrLf
        End If
        If cboMillTools.Text = "99" Then
            txtMiscCode.Text = txtMiscCode.Text & "99" & vbCrLf
            ToolNumber = "T99"
            ToolFile = ToolFile & ":INCLUDE=" & ToolPath & "MILL.T99" & vbCrLf
        End If

    End Sub
    Private Sub cboMillTools_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboMillTools.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            ' Enter moves focus straight to the first slice check box.
            chkSlice.Item(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub cboMillTools_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMillTools.Leave


    End Sub

    ''' <summary>
    ''' Only the first entry reacts. FirstLoad equal to 1 skips opening the multi-axis form once,
    ''' and the reset below lets every later selection of that entry open it.
    ''' </summary>
    Private Sub cboMulti_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMulti.SelectedIndexChanged

        'THIS FOR THE CHECK IF ALREADY LOADED FORM FROM FILE LOAD STAGE ONLY PERTAINS WHERE AXIS SETTING IS THROUGH HEADER SETTINGS
        If cboMulti.SelectedIndex = 0 Then
            If FirstLoad <> 1 Then
                frmCAMWorksMultiAxis.Show()
            End If
            ' FirstLoad is cleared only when the first entry is selected, so choosing other
            ' entries keeps a pending skip in place.
            FirstLoad = 0
        End If

    End Sub
    ''' <summary>
    ''' Any change in the back-boring group rebuilds txtBoreCode as one block: header, one OPERLIST
    ''' line per box that is not unchecked, in item order, then OPEREND. The text box is shared with
    ''' the boring and bore-dwell groups, so the group that fired last decides what it shows.
    ''' </summary>
    Private Sub chkBackBore_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBore.CheckStateChanged
        Dim Index As Short = chkBackBore.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BACK_BORING" & vbCrLf

        ' Comparing against Unchecked means an indeterminate box counts as checked.
        If chkBackBore.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBackBore.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkBackBore.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        ' This group reads items 1, 2, 3, 5 and 6. The fourth and fifth OPERLIST lines come from
        ' items 5 and 6.
        If chkBackBore.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBackBore.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If

        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf

    End Sub
    ''' <summary>
    ''' Focus entry builds the same back-boring block, so moving into the group shows its current
    ''' settings in the shared text box.
    ''' </summary>
    Private Sub chkBackBore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBackBore.Enter
        Dim Index As Short = chkBackBore.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BACK_BORING" & vbCrLf

        If chkBackBore.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBackBore.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkBackBore.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkBackBore.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBackBore.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If

        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Builds the boring block the same way from items 1 to 5, so the OPERLIST order is fixed by
    ''' item number and not by the order the boxes were ticked.
    ''' </summary>
    Private Sub chkBore_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBore.CheckStateChanged
        Dim Index As Short = chkBore.GetIndex(eventSender)


        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORING" & vbCrLf

        If chkBore.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBore.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkBore.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkBore.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBore.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf

    End Sub
    ''' <summary>
    ''' Entering the group rebuilds the same boring block as the state-change handler.
    ''' </summary>
    Private Sub chkBore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBore.Enter
        Dim Index As Short = chkBore.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORING" & vbCrLf

        If chkBore.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBore.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkBore.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkBore.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBore.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' Enter moves focus around the five boring boxes in a ring, from 5 back to 1. An index outside
    ''' 1 to 5 leaves focus where it is.
    ''' </summary>
    Private Sub chkBore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkBore.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkBore.GetIndex(eventSender)

        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then chkBore.Item(2).Focus()
            If Index = 2 Then chkBore.Item(3).Focus()
            If Index = 3 Then chkBore.Item(4).Focus()
            If Index = 4 Then chkBore.Item(5).Focus()
            If Index = 5 Then chkBore.Item(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub

    ''' <summary>
    ''' Same pattern as the boring block, with six items. The dwell line sits between coolant and
    ''' the tool-change lines because item 4 is read in that position.
    ''' </summary>
    Private Sub chkBoreDwell_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwell.CheckStateChanged
        Dim Index As Short = chkBoreDwell.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORE_DWELL" & vbCrLf

        If chkBoreDwell.Item(1).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkBoreDwell.Item(2).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkBoreDwell.Item(3).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkBoreDwell.Item(4).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
        End If
        If chkBoreDwell.Item(5).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkBoreDwell.Item(6).CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If

        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf

    End Sub

End Class
