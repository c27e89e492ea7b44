' Reads user settings from univ.ini (eighteen lines) and editors.ini (eight lines) in the
' application folder, shows them on a tabbed preferences form and writes them back. Load,
' Activated and GotFocus each run the same sequence: MPSEditor and EDMEditor fill Options and the
' two editor lists, univ.ini is read into Previous, LoadFonts turns the font and colour lines into
' the shared SaveFont, SaveFontSize, SaveFontStyle, SaveBackColor and SaveForeColor values, and
' the combo boxes are rebuilt and selected from them. The combo handlers change those shared
' values or Options at once, and Apply or Save rebuilds the font lines from them and rewrites both
' files. Every read and write uses file number 1, so each routine closes it before another opens
' it. The browse buttons set Browsing so that the next reload of univ.ini is skipped once.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmPreferences
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Previous holds univ.ini in file order with one twist: the first line (the language) goes to
	''' index 7, and the next seventeen lines go to indices 0 to 6 and 8 to 17. Indices 8 to 12 hold
	''' the font size, font style, font, back colour and fore colour lines, each a 21-character
	''' "label = " prefix followed by the value, which LoadFonts reads from character 22. Every
	''' writer emits the indices in this same order, so a new setting must be added to all readers
	''' and writers together.
	''' </summary>
	Dim Previous(20) As String
    ''' <summary>
    ''' Options(1) to Options(8) hold the eight lines of editors.ini: the odd indices are the "*"
    ''' header lines, 2 and 4 the MPS editor version and path, 6 and 8 the EDM editor version and
    ''' path. MPSEditor and EDMEditor refill these, the editor combo handlers overwrite 2, 4, 6 and
    ''' 8, and Apply and Save write 2, 4, 6 and 8 back behind fixed headers.
    ''' </summary>
    Dim Options(20) As String
	
    ''' <summary>
    ''' The colour number is the list position itself, so the item order added by AddColors (Black
    ''' at 0 through BrightWhite at 15) is the numbering stored in univ.ini. Any index outside 0 to
    ''' 15, such as -1 when nothing is selected, leaves SaveBackColor as it was. The value reaches
    ''' the file only when Apply or Save runs; Cancel does not undo it.
    ''' </summary>
    Private Sub cboBackColor_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboBackColor.SelectedIndexChanged
        Select Case cboBackColor.SelectedIndex
            Case 0
                SaveBackColor = 0
            Case 1
                SaveBackColor = 1
            Case 2
                SaveBackColor = 2
            Case 3
                SaveBackColor = 3
            Case 4
                SaveBackColor = 4
            Case 5
                SaveBackColor = 5
            Case 6
                SaveBackColor = 6
            Case 7
                SaveBackColor = 7
            Case 8
                SaveBackColor = 8
            Case 9
                SaveBackColor = 9
            Case 10
                SaveBackColor = 10
            Case 11
                SaveBackColor = 11
            Case 12
                SaveBackColor = 12
            Case 13
                SaveBackColor = 13
            Case 14
                SaveBackColor = 14
            Case 15
                SaveBackColor = 15
        End Select
    End Sub
	
    ''' <summary>
    ''' The selected item text becomes the EDM version, and its path comes from EDMVersionPath at
    ''' Index + 1, because EDMEditor filled the list from EDMVersion(1) upward with no gaps; picking
    ''' the first item (index 0) therefore stores EDMVersionPath(1). When EDMEditor selects an item
    ''' while loading, this handler also runs, so Options(8) then holds the table path rather than
    ''' the path read from editors.ini.
    ''' </summary>
    Private Sub cboEDMEditor_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboEDMEditor.SelectedIndexChanged
        Dim Index As Short = cboEDMEditor.SelectedIndex
        Options(6) = GetItemString(cboEDMEditor, Index)
        Options(8) = EDMVersionPath(Index + 1)
    End Sub

    ''' <summary>
    ''' Stores the chosen family name as it is; Apply and Save write it after the 21-character "Font
    ''' = " prefix, and the load code searches the installed families for this exact name.
    ''' </summary>
    Private Sub cboFont_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboFont.SelectedIndexChanged
        Dim Index As Short = cboFont.SelectedIndex
        SaveFont = GetItemString(cboFont, Index)
    End Sub

    ''' <summary>
    ''' Maps list position to point size in the same order the load code builds the list: positions
    ''' 0 to 4 give 8 to 12, positions 5 to 12 give 14 to 28 in steps of two, and 13 to 15 give 36,
    ''' 48 and 72. For example, position 8 gives 20. Any other index leaves SaveFontSize unchanged,
    ''' so this table and the list built at load must be edited together.
    ''' </summary>
    Private Sub cboFontSize_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboFontSize.SelectedIndexChanged
        Select Case cboFontSize.SelectedIndex
            Case 0
                SaveFontSize = 8
            Case 1
                SaveFontSize = 9
            Case 2
                SaveFontSize = 10
            Case 3
                SaveFontSize = 11
            Case 4
                SaveFontSize = 12
            Case 5
                SaveFontSize = 14
            Case 6
                SaveFontSize = 16
            Case 7
                SaveFontSize = 18
            Case 8
                SaveFontSize = 20
            Case 9
                SaveFontSize = 22
            Case 10
                SaveFontSize = 24
            Case 11
                SaveFontSize = 26
            Case 12
                SaveFontSize = 28
            Case 13
                SaveFontSize = 36
            Case 14
                SaveFontSize = 48
            Case 15
                SaveFontSize = 72
        End Select
    End Sub

    ''' <summary>
    ''' Positions 0 to 3 follow the item order Regular, Italic, Bold, Bold Italic added by the load
    ''' code, and the position is stored directly as SaveFontStyle; -1 or any other value leaves it
    ''' unchanged.
    ''' </summary>
    Private Sub cboFontStyle_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboFontStyle.SelectedIndexChanged
        If cboFontStyle.SelectedIndex = 0 Then SaveFontStyle = 0
        If cboFontStyle.SelectedIndex = 1 Then SaveFontStyle = 1
        If cboFontStyle.SelectedIndex = 2 Then SaveFontStyle = 2
        If cboFontStyle.SelectedIndex = 3 Then SaveFontStyle = 3
    End Sub

    ''' <summary>
    ''' Same mapping as the back colour: the list position 0 to 15 from AddColors is the stored
    ''' colour number, and anything else leaves SaveForeColor unchanged.
    ''' </summary>
    Private Sub cboForeColor_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboForeColor.SelectedIndexChanged
        Select Case cboForeColor.SelectedIndex
            Case 0
                SaveForeColor = 0
            Case 1
                SaveForeColor = 1
            Case 2
                SaveForeColor = 2
            Case 3
                SaveForeColor = 3
            Case 4
                SaveForeColor = 4
            Case 5
                SaveForeColor = 5
            Case 6
                SaveForeColor = 6
            Case 7
                SaveForeColor = 7
            Case 8
                SaveForeColor = 8
            Case 9
                SaveForeColor = 9
            Case 10
                SaveForeColor = 10
            Case 11
                SaveForeColor = 11
            Case 12
                SaveForeColor = 12
            Case 13
                SaveForeColor = 13
            Case 14
                SaveForeColor = 14
            Case 15
                SaveForeColor = 15
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors the EDM handler for the MPS list: the item text becomes Options(2) and
    ''' MPSVersionPath at Index + 1 becomes Options(4), since MPSEditor loaded the list from
    ''' MPSVersion(1) onward. The values are written to editors.ini only when Apply or Save runs.
    ''' </summary>
    Private Sub cboMPSEditor_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboMPSEditor.SelectedIndexChanged
        Dim Index As Short = cboMPSEditor.SelectedIndex
        Options(2) = GetItemString(cboMPSEditor, Index)
        Options(4) = MPSVersionPath(Index + 1)
    End Sub

    ''' <summary>
    ''' Commits the form to disk: picks the language, rebuilds the five font and colour entries of
    ''' Previous from the shared values, then overwrites univ.ini and editors.ini. univ.ini is
    ''' written in the exact order the load code reads it, except that the first line comes from
    ''' Preferences and the third and fifth lines come from the CTL and master ATR text boxes
    ''' instead of Previous(1) and Previous(3).
    ''' </summary>
    Private Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click
        Dim I As Short
        Dim FileName As String
        Dim Ascii As String
        Dim Title As Object
        Dim Message As Object
        Dim FSO As Object

        Me.Cursor = Cursors.WaitCursor

        ' Each matching test overwrites Preferences, so the last checked button in this list wins;
        ' if none is checked, Preferences keeps its earlier value. The load code enables only
        ' optEnglish and checks it.
        If optEnglish.Checked = True Then Preferences = "English"
        If optGerman.Checked = True Then Preferences = "German"
        If optFrench.Checked = True Then Preferences = "French"
        If optItalian.Checked = True Then Preferences = "Italian"
        If optSpanish.Checked = True Then Preferences = "Spanish"
        If optFinnish.Checked = True Then Preferences = "Finnish"
        If optSwedish.Checked = True Then Preferences = "Swedish"
        If optNorwegian.Checked = True Then Preferences = "Norwegian"
        If optChinese.Checked = True Then Preferences = "Chinese"
        If optJapanese.Checked = True Then Preferences = "Japanese"
        If optKorean.Checked = True Then Preferences = "Korean"
        If optTurkish.Checked = True Then Preferences = "Turkish"

        Dim SaveFontSized As String
        SaveFontSized = CStr(SaveFontSize)
        ' Each prefix is 21 characters so that LoadFonts can read the value back from character
        ' 22: SaveFontSize 12 becomes "Font Size          = 12", and Mid from 22 returns "12".
        ' Changing the spacing of any label would shift that offset and break the read-back.
        Previous(8) = "Font Size          = " & SaveFontSized
        SaveFontSized = CStr(SaveFontStyle)
        Previous(9) = "Font Style         = " & SaveFontSized
        Previous(10) = "Font               = " & SaveFont
        SaveFontSized = CStr(SaveBackColor)
        Previous(11) = "Back Color         = " & SaveFontSized
        SaveFontSized = CStr(SaveForeColor)
        Previous(12) = "Fore Color         = " & SaveFontSized

        ' ApplyFonts runs only when the tab at index 3 is showing as the button is pressed.
        If SSTabPreferences.SelectedIndex = 3 Then
            ApplyFonts()
        End If

        FileName = My.Application.Info.DirectoryPath & "\univ.ini"
        On Error GoTo Err_cmdApply_Click
        ' Output mode replaces the whole file, so all eighteen lines must be written every time;
        ' leaving one out would shift every later value when the load code reads them back by
        ' position. From here on, any failure jumps to the handler, and the remaining writes,
        ' editors.ini included, are skipped.
        FileOpen(1, FileName, OpenMode.Output)

        PrintLine(1, Preferences)
        PrintLine(1, Previous(0))
        ' The third line is the CTL path and the fifth the master ATR path, taken from what is in
        ' the text boxes now rather than from the values read at load time.
        PrintLine(1, txtEnterNew.Text)
        PrintLine(1, Previous(2))
        PrintLine(1, txtEnterNewMaster.Text)
        PrintLine(1, Previous(4))
        PrintLine(1, Previous(5))
        Compiler = "Windows"
        PrintLine(1, Previous(6))
        PrintLine(1, Previous(8))
        PrintLine(1, Previous(9))
        PrintLine(1, Previous(10))
        PrintLine(1, Previous(11))
        PrintLine(1, Previous(12))
        ' The last five entries, Previous(13) to Previous(17), are passed through unchanged from
        ' the last read of univ.ini.
        PrintLine(1, Previous(13))
        PrintLine(1, Previous(14))
        PrintLine(1, Previous(15))
        PrintLine(1, Previous(16))
        PrintLine(1, Previous(17))
        FileClose(1)
        ' CtlDirectory is updated only once univ.ini has been written and closed; an error above
        ' skips this assignment.
        CtlDirectory = txtEnterNew.Text

        FileName = My.Application.Info.DirectoryPath & "\editors.ini"
        FileOpen(1, FileName, OpenMode.Output)
        On Error GoTo Err_cmdApply_Click
        ' Each value follows its "*" header line, matching how MPSEditor and EDMEditor read the
        ' file into Options(1) to Options(8) by position, with the values at the even indices.
        PrintLine(1, "* MPS Editor Version")
        PrintLine(1, Options(2))
        PrintLine(1, "* MPS Editor Path")
        PrintLine(1, Options(4))
        PrintLine(1, "* EDM Editor Version")
        PrintLine(1, Options(6))
        PrintLine(1, "* EDM Editor Path")
        PrintLine(1, Options(8))
        FileClose(1)
        ' Jumps over the handler so that a successful run goes straight to resetting the cursor.
        GoTo Exit_cmdApply_Click

' The error is reported, file number 1 is closed and the remaining lines are skipped. The cursor
' is reset at Exit_cmdApply_Click.
Err_cmdApply_Click: 
        Message = Err.Description
        Title = Me.Text
        MsgBox(Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, Title)
        FileClose(1)
        Resume Exit_cmdApply_Click
Exit_cmdApply_Click: 
        Me.Cursor = Cursors.Default

    End Sub
	
    ''' <summary>
    ''' Starts browsing for the CTL directory: seeds BrowseDir from the text box, sets Browsing to 1
    ''' and shows frmBrowse without waiting for it. Because Browsing is 1, the next Load, Activated
    ''' or GotFocus resets it to 0 and skips rereading univ.ini, so the text box is not overwritten
    ''' from the file when this form becomes active again.
    ''' </summary>
    Private Sub cmdBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse.Click
BrowseDir1: 

On Error GoTo ErrorHandlerBrowse1
        BrowseDir = txtEnterNew.Text
		Browsing = 1
		frmBrowse.Visible = True
		Exit Sub

ErrorHandlerBrowse1: 
		' Error number 32755 ends the click quietly; any other error resumes at BrowseDir1, which
		' arms this handler again before retrying the same steps.
		If Err.Number = 32755 Then
			Exit Sub
		Else
			On Error GoTo 0
			On Error Resume Next
			Resume BrowseDir1
		End If
	End Sub
	
    ''' <summary>
    ''' Same pattern for the master ATR path, using txtEnterNewMaster and frmSource; the Refresh
    ''' redraws the text box after the other form is shown.
    ''' </summary>
    Private Sub cmdBrowseMaster_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowseMaster.Click
BrowseDir2: 

On Error GoTo ErrorHandlerBrowse2
        BrowseDir = txtEnterNewMaster.Text
		Browsing = 1
		frmSource.Visible = True
		txtEnterNewMaster.Refresh()
		Exit Sub

ErrorHandlerBrowse2: 
		If Err.Number = 32755 Then
			Exit Sub
		Else
			On Error GoTo 0
			On Error Resume Next
			Resume BrowseDir2
		End If
	End Sub

    ''' <summary>
    ''' Closes the form without writing either file. Values already changed by the combo handlers
    ''' stay in the shared variables until the next load sequence replaces them from univ.ini.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        frmBrowse.Hide()
        ' Ends ShowDialog (the configurators) as Hide does under .NET; Mono needs the result set.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
	
    ''' <summary>
    ''' Writes the same lines as cmdApply_Click. After an error, the handler reports it, closes file
    ''' number 1 and resets the cursor.
    ''' </summary>
    Private Sub cmdSavePref_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSavePref.Click
        Dim I As Short
        Dim FileName As String
        Dim Ascii As String
        Dim Title As Object
        Dim Message As Object
        Dim FSO As Object

        Me.Cursor = Cursors.WaitCursor

        If optEnglish.Checked = True Then Preferences = "English"
        If optGerman.Checked = True Then Preferences = "German"
        If optFrench.Checked = True Then Preferences = "French"
        If optItalian.Checked = True Then Preferences = "Italian"
        If optSpanish.Checked = True Then Preferences = "Spanish"
        If optFinnish.Checked = True Then Preferences = "Finnish"
        If optSwedish.Checked = True Then Preferences = "Swedish"
        If optNorwegian.Checked = True Then Preferences = "Norwegian"
        If optChinese.Checked = True Then Preferences = "Chinese"
        If optJapanese.Checked = True Then Preferences = "Japanese"
        If optKorean.Checked = True Then Preferences = "Korean"
        If optTurkish.Checked = True Then Preferences = "Turkish"

        Dim SaveFontSized As String
        SaveFontSized = CStr(SaveFontSize)
        Previous(8) = "Font Size          = " & SaveFontSized
        SaveFontSized = CStr(SaveFontStyle)
        Previous(9) = "Font Style         = " & SaveFontSized
        Previous(10) = "Font               = " & SaveFont
        SaveFontSized = CStr(SaveBackColor)
        Previous(11) = "Back Color         = " & SaveFontSized
        SaveFontSized = CStr(SaveForeColor)
        Previous(12) = "Fore Color         = " & SaveFontSized

        If SSTabPreferences.SelectedIndex = 3 Then
            ApplyFonts()
        End If

        FileName = My.Application.Info.DirectoryPath & "\univ.ini"
        On Error GoTo Err_cmdSavePref_Click
        ' The eighteen univ.ini lines and the editors.ini layout written here must stay identical
        ' to those of cmdApply_Click, SaveUnivINI and the three load routines, since all of them
        ' read or write by position.
        FileOpen(1, FileName, OpenMode.Output)

        PrintLine(1, Preferences)
        PrintLine(1, Previous(0))
        PrintLine(1, txtEnterNew.Text)
        PrintLine(1, Previous(2))
        PrintLine(1, txtEnterNewMaster.Text)
        PrintLine(1, Previous(4))
        PrintLine(1, Previous(5))
        Compiler = "Windows"
        PrintLine(1, Previous(6))
        PrintLine(1, Previous(8))
        PrintLine(1, Previous(9))
        PrintLine(1, Previous(10))
        PrintLine(1, Previous(11))
        PrintLine(1, Previous(12))
        PrintLine(1, Previous(13))
        PrintLine(1, Previous(14))
        PrintLine(1, Previous(15))
        PrintLine(1, Previous(16))
        PrintLine(1, Previous(17))
        FileClose(1)
        CtlDirectory = txtEnterNew.Text

        FileName = My.Application.Info.DirectoryPath & "\editors.ini"
        FileOpen(1, FileName, OpenMode.Output)
        On Error GoTo Err_cmdSavePref_Click
        PrintLine(1, "* MPS Editor Version")
        PrintLine(1, Options(2))
        PrintLine(1, "* MPS Editor Path")
        PrintLine(1, Options(4))
        PrintLine(1, "* EDM Editor Version")
        PrintLine(1, Options(6))
        PrintLine(1, "* EDM Editor Path")
        PrintLine(1, Options(8))

        ' With no shared exit label, the success path resets the cursor itself before leaving.
        FileClose(1)
        Me.Cursor = Cursors.Default
        Exit Sub

Err_cmdSavePref_Click: 
        Message = Err.Description
        Title = Me.Text
        MsgBox(Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, Title)
        FileClose(1)
        Me.Cursor = Cursors.Default
        Exit Sub

    End Sub
	
    Private Sub Command1_Click()
        Dim I As Integer
        Dim Win As Object = ""
        Win.Clear()
        For I = 0 To My.Application.OpenForms.Count - 1
            Win.AddItem(My.Application.OpenForms(I).Text)
        Next I
    End Sub
	
    ''' <summary>
    ''' Runs every time the form becomes the active window and repeats the full load sequence also
    ''' found in Load and GotFocus. Unless Browsing is set, it rereads univ.ini and rebuilds every
    ''' combo from it, so font, colour and language choices that were not saved are replaced by the
    ''' stored values whenever the form is activated again.
    ''' </summary>
    Private Sub frmPreferences_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Dim objCount As Short
        Dim pntCount As Short
        Dim fntCount As Object
        Dim MatchFound As Short
        Dim TitleBar As String
        Dim TitleOrg As String
        Dim I As Integer
        Dim File1 As String

        MatchFound = 0
        pntCount = 0
        fntCount = 0

        ' Only the English button stays enabled; every other language button is disabled on each
        ' pass.
        optGerman.Enabled = False
        optFrench.Enabled = False
        optItalian.Enabled = False
        optSpanish.Enabled = False
        optFinnish.Enabled = False
        optSwedish.Enabled = False
        optNorwegian.Enabled = False
        optChinese.Enabled = False
        optJapanese.Enabled = False
        optKorean.Enabled = False
        optTurkish.Enabled = False

        ' The editor lists are reloaded before the Browsing check, so they are refreshed even on
        ' the pass that skips univ.ini.
        Call MPSEditor()
        Call EDMEditor()

        If Browsing = 1 Then
            Browsing = 0
        Else
            ' ReturnTo is cleared only on a full reload, not on the pass that follows browsing.
            ReturnTo = ""
            File1 = My.Application.Info.DirectoryPath & "\univ.ini"
            ' Any read failure jumps to Err_frmPreferences_Load, including a univ.ini with fewer
            ' than 18 lines. That label closes the file and checks optEnglish, so the path, font and colour
            ' controls keep whatever they already held.
            On Error GoTo Err_frmPreferences_Load
            FileOpen(1, File1, OpenMode.Input)

            Preferences = LineInput(1) 'this gets rid of the first line = the language

            ' Previous(7) keeps the language line as read so that SaveUnivINI can write it back
            ' unchanged as the first line.
            Previous(7) = Preferences
            Previous(0) = LineInput(1) 'this gets rid of the second = the delete file sub icon line
            Previous(1) = LineInput(1) 'this gets my ctl path directory
            Previous(2) = LineInput(1)
            Previous(3) = LineInput(1) 'this gets my master atr path directory
            Previous(4) = LineInput(1)
            Previous(5) = LineInput(1) 'this gets rid of the tips line
            Previous(6) = LineInput(1) 'this gets old lang selection
            Previous(8) = LineInput(1) 'this gets rid of the font line
            Previous(9) = LineInput(1) 'this gets my font style
            Previous(10) = LineInput(1) 'this gets my font
            Previous(11) = LineInput(1) 'this gets my back color
            Previous(12) = LineInput(1) 'this gets my fore color
            Previous(13) = LineInput(1)
            Previous(14) = LineInput(1)
            Previous(15) = LineInput(1)
            Previous(16) = LineInput(1)
            Previous(17) = LineInput(1)

            FileClose(1)

            ' Preferences is set to "English" after the read, so only optEnglish is checked by the
            ' chain below; the language read from the file survives only in Previous(7).
            Preferences = "English"
            If Preferences = "English" Then optEnglish.Checked = True
            If Preferences = "German" Then optGerman.Checked = True
            If Preferences = "French" Then optFrench.Checked = True
            If Preferences = "Italian" Then optItalian.Checked = True
            If Preferences = "Spanish" Then optSpanish.Checked = True
            If Preferences = "Finnish" Then optFinnish.Checked = True
            If Preferences = "Swedish" Then optSwedish.Checked = True
            If Preferences = "Norwegian" Then optNorwegian.Checked = True
            If Preferences = "Chinese" Then optChinese.Checked = True
            If Preferences = "Japanese" Then optJapanese.Checked = True
            If Preferences = "Korean" Then optKorean.Checked = True
            If Preferences = "Turkish" Then optTurkish.Checked = True

            Load_Language()

            ' Previous(1) is the third line of univ.ini (the CTL path) and Previous(3) the fifth
            ' (the master ATR path).
            CtlDirectory = Previous(1)
            lblCurrentPath.Text = "Current CTL Path = " & CtlDirectory
            lblMasterPath.Text = "Current Master ATR Path = " & CtlDirectory
            MasterATRDirectory = Previous(3)
            lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
            txtEnterNew.Text = CtlDirectory
            ' A master path of "Default", or one whose last 18 characters are "\master\master.atr"
            ' or "\Master\master.atr", is replaced by the MasterLibraryFiles path under the
            ' application folder. Each replacement calls SaveUnivINI at once, which writes
            ' MasterATRDirectory as the fifth line, so the file holds the new path even if Apply
            ' is never pressed. The two suffix checks differ only in the capital M.
            If MasterATRDirectory = "Default" Then
                MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                Call SaveUnivINI()
                lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
            End If
            If MasterATRDirectory <> "Default" Then
                If Strings.Right(MasterATRDirectory, 18) = "\master\master.atr" Then
                    MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                    Call SaveUnivINI()
                    lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
                End If
            End If
            If MasterATRDirectory <> "Default" Then
                If Strings.Right(MasterATRDirectory, 18) = "\Master\master.atr" Then
                    MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                    Call SaveUnivINI()
                    lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
                End If
            End If

            txtEnterNewMaster.Text = MasterATRDirectory
            SSTabPreferences.SelectedIndex = 0
            fraLanguage.Refresh()

            ' The SFont, SFontSize, SFontStyle, SBack and SFore globals hold the raw "label =
            ' value" lines; LoadFonts strips the 21-character prefixes and sets the shared values
            ' that the combo setup below uses.
            Compiler = "Windows"
            SFontSize = Previous(8)
            SFontStyle = Previous(9)
            SFont = Previous(10)
            SBack = Previous(11)
            SFore = Previous(12)

            LoadFonts()

            ' The lists are cleared before refilling because this sequence runs on every
            ' activation; AddColors then selects the entries matching SaveBackColor and
            ' SaveForeColor, which LoadFonts has just set.
            cboBackColor.Items.Clear()
            cboForeColor.Items.Clear()

            AddColors()

            cboFont.Items.Clear()
            cboFontStyle.Items.Clear()
            cboFontSize.Items.Clear()

            ' MatchFound stays -1 until a family name equals SaveFont, and fntCount counts the
            ' items added so far, so fntCount - 1 is the index of the item just added. For
            ' example, a match on the third family gives fntCount 3 and MatchFound 2. If the same
            ' name appeared twice, the later one would win.
            MatchFound = -1
            fntCount = 0

            Dim Family As FontFamily
            For Each Family In FontFamily.Families
                cboFont.Items.Add(Family.Name)
                fntCount = fntCount + 1
                If Family.Name = SaveFont Then MatchFound = fntCount - 1
            Next

            ' If the saved font is not installed, SaveFont is switched to a fallback name and the
            ' list is rebuilt to find that index; if the fallback is missing too, MatchFound stays
            ' -1 and the combo is left with no selection.
            If MatchFound < 0 Then
                SaveFont = "MS Sans Serif"
                cboFont.Items.Clear()
                fntCount = 0
                For Each Family In FontFamily.Families
                    cboFont.Items.Add(Family.Name)
                    fntCount = fntCount + 1
                    If Family.Name = SaveFont Then MatchFound = fntCount - 1
                Next
            End If

            ' Setting SelectedIndex raises cboFont_SelectedIndexChanged, which writes the same
            ' name back into SaveFont.
            cboFont.SelectedIndex = MatchFound

            cboFontStyle.Items.Add("Regular")
            cboFontStyle.Items.Add("Italic")
            cboFontStyle.Items.Add("Bold")
            cboFontStyle.Items.Add("Bold Italic")

            ' Selects the style whose position equals SaveFontStyle; a value outside 0 to 3 leaves
            ' no style selected.
            If SaveFontStyle = 0 Then cboFontStyle.SelectedIndex = 0
            If SaveFontStyle = 1 Then cboFontStyle.SelectedIndex = 1
            If SaveFontStyle = 2 Then cboFontStyle.SelectedIndex = 2
            If SaveFontStyle = 3 Then cboFontStyle.SelectedIndex = 3
            If pntCount > 3 Then
                cboFontStyle.SelectedIndex = 0
                SaveFontStyle = 0
            End If

            ' Builds the sixteen sizes in the order cboFontSize_SelectedIndexChanged expects: 8 to
            ' 12 (added as numbers), then 14 to 28 in steps of two, then 36, 48 and 72.
            For I = 1 To 5
                cboFontSize.Items.Add(I + 7)
            Next

            pntCount = 14

            For I = 1 To 8
                cboFontSize.Items.Add(CStr(pntCount))
                pntCount = pntCount + 2
            Next

            cboFontSize.Items.Add("36")
            cboFontSize.Items.Add("48")
            cboFontSize.Items.Add("72")

            ' Sizes 8 to 12 sit at index size minus 8, so a saved size of 10 selects index 2.
            For I = 8 To 12
                If SaveFontSize = I Then cboFontSize.SelectedIndex = I - 8 : Exit For
            Next

            pntCount = 0
            For I = 5 To 12
                If SaveFontSize = I + pntCount + 9 Then cboFontSize.SelectedIndex = I : Exit For
                pntCount = pntCount + 1
            Next
            If SaveFontSize = 36 Then cboFontSize.SelectedIndex = 13
            If SaveFontSize = 48 Then cboFontSize.SelectedIndex = 14
            If SaveFontSize = 72 Then cboFontSize.SelectedIndex = 15

            ' Sizes above 72 fall back to 8 at index 0; a size that is not in the list and not
            ' above 72 leaves the combo unselected and SaveFontSize unchanged.
            If SaveFontSize > 72 Then
                SaveFontSize = 8
                cboFontSize.SelectedIndex = 0
            End If

            ' Exit Sub keeps the success path from running the error label below.
            Exit Sub

' The handler stays armed for the whole method, so an error later in the sequence, such as during
' the combo setup, also lands here and ends the method at this point.
Err_frmPreferences_Load: 
            FileClose(1)
            optEnglish.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same sequence as Activated, under its own error label, with one addition: MPSEditor and
    ''' EDMEditor run again after the font setup, so editors.ini is read twice on a full pass and
    ''' both editor lists are refilled and reselected a second time.
    ''' </summary>
    Private Sub frmPreferences_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.GotFocus
        Dim objCount As Short
        Dim pntCount As Short
        Dim fntCount As Object
        Dim MatchFound As Short
        Dim TitleBar As String
        Dim TitleOrg As String
        Dim I As Integer
        Dim File1 As String

        MatchFound = 0
        pntCount = 0
        fntCount = 0

        optGerman.Enabled = False
        optFrench.Enabled = False
        optItalian.Enabled = False
        optSpanish.Enabled = False
        optFinnish.Enabled = False
        optSwedish.Enabled = False
        optNorwegian.Enabled = False
        optChinese.Enabled = False
        optJapanese.Enabled = False
        optKorean.Enabled = False
        optTurkish.Enabled = False

        Call MPSEditor()
        Call EDMEditor()

        If Browsing = 1 Then
            Browsing = 0
        Else
            ReturnTo = ""
            File1 = My.Application.Info.DirectoryPath & "\univ.ini"
            On Error GoTo Err_frmPreferences_GotFocus
            FileOpen(1, File1, OpenMode.Input)

            Preferences = LineInput(1) 'this gets rid of the first line = the language

            Previous(7) = Preferences
            Previous(0) = LineInput(1) 'this gets rid of the second = the delete file sub icon line
            Previous(1) = LineInput(1) 'this gets my ctl path directory
            Previous(2) = LineInput(1)
            Previous(3) = LineInput(1) 'this gets my master atr path directory
            Previous(4) = LineInput(1)
            Previous(5) = LineInput(1) 'this gets rid of the tips line
            Previous(6) = LineInput(1) 'this gets old lang selection
            Previous(8) = LineInput(1) 'this gets rid of the font line
            Previous(9) = LineInput(1) 'this gets my font style
            Previous(10) = LineInput(1) 'this gets my font
            Previous(11) = LineInput(1) 'this gets my back color
            Previous(12) = LineInput(1) 'this gets my fore color
            Previous(13) = LineInput(1)
            Previous(14) = LineInput(1)
            Previous(15) = LineInput(1)
            Previous(16) = LineInput(1)
            Previous(17) = LineInput(1)

            FileClose(1)

            Preferences = "English"
            If Preferences = "English" Then optEnglish.Checked = True
            If Preferences = "German" Then optGerman.Checked = True
            If Preferences = "French" Then optFrench.Checked = True
            If Preferences = "Italian" Then optItalian.Checked = True
            If Preferences = "Spanish" Then optSpanish.Checked = True
            If Preferences = "Finnish" Then optFinnish.Checked = True
            If Preferences = "Swedish" Then optSwedish.Checked = True
            If Preferences = "Norwegian" Then optNorwegian.Checked = True
            If Preferences = "Chinese" Then optChinese.Checked = True
            If Preferences = "Japanese" Then optJapanese.Checked = True
            If Preferences = "Korean" Then optKorean.Checked = True
            If Preferences = "Turkish" Then optTurkish.Checked = True

            Load_Language()

            CtlDirectory = Previous(1)
            lblCurrentPath.Text = "Current CTL Path = " & CtlDirectory
            MasterATRDirectory = Previous(3)
            lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
            txtEnterNew.Text = CtlDirectory
            If MasterATRDirectory = "Default" Then
                MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                Call SaveUnivINI()
                lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
            End If
            If MasterATRDirectory <> "Default" Then
                If Strings.Right(MasterATRDirectory, 18) = "\master\master.atr" Then
                    MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                    Call SaveUnivINI()
                    lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
                End If
            End If
            If MasterATRDirectory <> "Default" Then
                If Strings.Right(MasterATRDirectory, 18) = "\Master\master.atr" Then
                    MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                    Call SaveUnivINI()
                    lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
                End If
            End If

            txtEnterNewMaster.Text = MasterATRDirectory
            SSTabPreferences.SelectedIndex = 0
            fraLanguage.Refresh()

            Compiler = "Windows"
            SFontSize = Previous(8)
            SFontStyle = Previous(9)
            SFont = Previous(10)
            SBack = Previous(11)
            SFore = Previous(12)

            LoadFonts()

            cboBackColor.Items.Clear()
            cboForeColor.Items.Clear()

            AddColors()

            cboFont.Items.Clear()
            cboFontStyle.Items.Clear()
            cboFontSize.Items.Clear()

            MatchFound = -1
            fntCount = 0

            Dim Family As FontFamily
            For Each Family In FontFamily.Families
                cboFont.Items.Add(Family.Name)
                fntCount = fntCount + 1
                If Family.Name = SaveFont Then MatchFound = fntCount - 1
            Next

            If MatchFound < 0 Then
                SaveFont = "MS Sans Serif"
                cboFont.Items.Clear()
                fntCount = 0
                For Each Family In FontFamily.Families
                    cboFont.Items.Add(Family.Name)
                    fntCount = fntCount + 1
                    If Family.Name = SaveFont Then MatchFound = fntCount - 1
                Next
            End If

            cboFont.SelectedIndex = MatchFound

            cboFontStyle.Items.Add("Regular")
            cboFontStyle.Items.Add("Italic")
            cboFontStyle.Items.Add("Bold")
            cboFontStyle.Items.Add("Bold Italic")

            If SaveFontStyle = 0 Then cboFontStyle.SelectedIndex = 0
            If SaveFontStyle = 1 Then cboFontStyle.SelectedIndex = 1
            If SaveFontStyle = 2 Then cboFontStyle.SelectedIndex = 2
            If SaveFontStyle = 3 Then cboFontStyle.SelectedIndex = 3
            If pntCount > 3 Then
                cboFontStyle.SelectedIndex = 0
                SaveFontStyle = 0
            End If

            For I = 1 To 5
                cboFontSize.Items.Add(I + 7)
            Next

            pntCount = 14

            For I = 1 To 8
                cboFontSize.Items.Add(CStr(pntCount))
                pntCount = pntCount + 2
            Next

            cboFontSize.Items.Add("36")
            cboFontSize.Items.Add("48")
            cboFontSize.Items.Add("72")

            For I = 8 To 12
                If SaveFontSize = I Then cboFontSize.SelectedIndex = I - 8 : Exit For
            Next

            pntCount = 0
            For I = 5 To 12
                If SaveFontSize = I + pntCount + 9 Then cboFontSize.SelectedIndex = I : Exit For
                pntCount = pntCount + 1
            Next
            If SaveFontSize = 36 Then cboFontSize.SelectedIndex = 13
            If SaveFontSize = 48 Then cboFontSize.SelectedIndex = 14
            If SaveFontSize = 72 Then cboFontSize.SelectedIndex = 15

            If SaveFontSize > 72 Then
                SaveFontSize = 8
                cboFontSize.SelectedIndex = 0
            End If

            Call MPSEditor()
            Call EDMEditor()
            Exit Sub

Err_frmPreferences_GotFocus: 
            FileClose(1)
            optEnglish.Checked = True
        End If

    End Sub


    Private Sub frmPreferences_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave

    End Sub


    ''' <summary>
    ''' Runs before the form is first shown and repeats the load sequence of Activated; showing the
    ''' form then raises Activated as well, so univ.ini is read again on first display. The help
    ''' button is turned off before anything else.
    ''' </summary>
    Private Sub frmPreferences_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        HelpButton = False
        Dim objCount As Short
        Dim pntCount As Short
        Dim fntCount As Object
        Dim MatchFound As Short
        Dim TitleBar As String
        Dim TitleOrg As String
        Dim I As Integer
        Dim File1 As String

        MatchFound = 0
        pntCount = 0
        fntCount = 0

        optGerman.Enabled = False
        optFrench.Enabled = False
        optItalian.Enabled = False
        optSpanish.Enabled = False
        optFinnish.Enabled = False
        optSwedish.Enabled = False
        optNorwegian.Enabled = False
        optChinese.Enabled = False
        optJapanese.Enabled = False
        optKorean.Enabled = False
        optTurkish.Enabled = False

        Call MPSEditor()
        Call EDMEditor()

        If Browsing = 1 Then
            Browsing = 0
        Else
            ReturnTo = ""
            File1 = My.Application.Info.DirectoryPath & "\univ.ini"
            On Error GoTo Err_frmPreferences_Load
            FileOpen(1, File1, OpenMode.Input)

            Preferences = LineInput(1) 'this gets rid of the first line = the language

            Previous(7) = Preferences
            Previous(0) = LineInput(1) 'this gets rid of the second = the delete file sub icon line
            Previous(1) = LineInput(1) 'this gets my ctl path directory
            Previous(2) = LineInput(1)
            Previous(3) = LineInput(1) 'this gets my master atr path directory
            Previous(4) = LineInput(1)
            Previous(5) = LineInput(1) 'this gets rid of the tips line
            Previous(6) = LineInput(1) 'this gets old lang selection
            Previous(8) = LineInput(1) 'this gets rid of the font line
            Previous(9) = LineInput(1) 'this gets my font style
            Previous(10) = LineInput(1) 'this gets my font
            Previous(11) = LineInput(1) 'this gets my back color
            Previous(12) = LineInput(1) 'this gets my fore color
            Previous(13) = LineInput(1)
            Previous(14) = LineInput(1)
            Previous(15) = LineInput(1)
            Previous(16) = LineInput(1)
            Previous(17) = LineInput(1)

            FileClose(1)

            Preferences = "English"
            If Preferences = "English" Then optEnglish.Checked = True
            If Preferences = "German" Then optGerman.Checked = True
            If Preferences = "French" Then optFrench.Checked = True
            If Preferences = "Italian" Then optItalian.Checked = True
            If Preferences = "Spanish" Then optSpanish.Checked = True
            If Preferences = "Finnish" Then optFinnish.Checked = True
            If Preferences = "Swedish" Then optSwedish.Checked = True
            If Preferences = "Norwegian" Then optNorwegian.Checked = True
            If Preferences = "Chinese" Then optChinese.Checked = True
            If Preferences = "Japanese" Then optJapanese.Checked = True
            If Preferences = "Korean" Then optKorean.Checked = True
            If Preferences = "Turkish" Then optTurkish.Checked = True

            Load_Language()

            CtlDirectory = Previous(1)
            lblCurrentPath.Text = "Current CTL Path = " & CtlDirectory
            MasterATRDirectory = Previous(3)
            lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
            txtEnterNew.Text = CtlDirectory
            If MasterATRDirectory = "Default" Then
                MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                Call SaveUnivINI()
                lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
            End If
            If MasterATRDirectory <> "Default" Then
                If Strings.Right(MasterATRDirectory, 18) = "\master\master.atr" Then
                    MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                    Call SaveUnivINI()
                    lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
                End If
            End If
            If MasterATRDirectory <> "Default" Then
                If Strings.Right(MasterATRDirectory, 18) = "\Master\master.atr" Then
                    MasterATRDirectory = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\master.atr"
                    Call SaveUnivINI()
                    lblMasterPath.Text = "Current Master ATR Path = " & MasterATRDirectory
                End If
            End If

            txtEnterNewMaster.Text = MasterATRDirectory
            SSTabPreferences.SelectedIndex = 0
            fraLanguage.Refresh()

            Compiler = "Windows"
            SFontSize = Previous(8)
            SFontStyle = Previous(9)
            SFont = Previous(10)
            SBack = Previous(11)
            SFore = Previous(12)

            LoadFonts()

            cboBackColor.Items.Clear()
            cboForeColor.Items.Clear()

            AddColors()

            cboFont.Items.Clear()
            cboFontStyle.Items.Clear()
            cboFontSize.Items.Clear()

            MatchFound = -1
            fntCount = 0

            Dim Family As FontFamily
            For Each Family In FontFamily.Families
                cboFont.Items.Add(Family.Name)
                fntCount = fntCount + 1
                If Family.Name = SaveFont Then MatchFound = fntCount - 1
            Next

            If MatchFound < 0 Then
                SaveFont = "MS Sans Serif"
                cboFont.Items.Clear()
                fntCount = 0
                For Each Family In FontFamily.Families
                    cboFont.Items.Add(Family.Name)
                    fntCount = fntCount + 1
                    If Family.Name = SaveFont Then MatchFound = fntCount - 1
                Next
            End If

            cboFont.SelectedIndex = MatchFound

            cboFontStyle.Items.Add("Regular")
            cboFontStyle.Items.Add("Italic")
            cboFontStyle.Items.Add("Bold")
            cboFontStyle.Items.Add("Bold Italic")

            If SaveFontStyle = 0 Then cboFontStyle.SelectedIndex = 0
            If SaveFontStyle = 1 Then cboFontStyle.SelectedIndex = 1
            If SaveFontStyle = 2 Then cboFontStyle.SelectedIndex = 2
            If SaveFontStyle = 3 Then cboFontStyle.SelectedIndex = 3
            If pntCount > 3 Then
                cboFontStyle.SelectedIndex = 0
                SaveFontStyle = 0
            End If

            For I = 1 To 5
                cboFontSize.Items.Add(I + 7)
            Next

            pntCount = 14

            For I = 1 To 8
                cboFontSize.Items.Add(CStr(pntCount))
                pntCount = pntCount + 2
            Next

            cboFontSize.Items.Add("36")
            cboFontSize.Items.Add("48")
            cboFontSize.Items.Add("72")

            For I = 8 To 12
                If SaveFontSize = I Then cboFontSize.SelectedIndex = I - 8 : Exit For
            Next

            pntCount = 0
            For I = 5 To 12
                If SaveFontSize = I + pntCount + 9 Then cboFontSize.SelectedIndex = I : Exit For
                pntCount = pntCount + 1
            Next
            If SaveFontSize = 36 Then cboFontSize.SelectedIndex = 13
            If SaveFontSize = 48 Then cboFontSize.SelectedIndex = 14
            If SaveFontSize = 72 Then cboFontSize.SelectedIndex = 15

            If SaveFontSize > 72 Then
                SaveFontSize = 8
                cboFontSize.SelectedIndex = 0
            End If

            Exit Sub

Err_frmPreferences_Load: 
            FileClose(1)
            optEnglish.Checked = True
        End If

    End Sub
	

    ''' <summary>
    ''' Every language button enables Apply when it becomes checked, and that includes the check of
    ''' optEnglish made by the load code; nothing in this form disables Apply again.
    ''' </summary>
    Private Sub optChinese_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optChinese.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optEnglish_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEnglish.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optFinnish_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFinnish.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optFrench_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optFrench.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optGerman_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGerman.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optItalian_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optItalian.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optJapanese_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optJapanese.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optKorean_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optKorean.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optNorwegian_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optNorwegian.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optSpanish_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSpanish.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optSwedish_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSwedish.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub

    Private Sub optTurkish_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTurkish.CheckedChanged
        If eventSender.Checked Then
            cmdApply.Enabled = True
        End If
    End Sub
	
	Sub Load_Language()
		
	End Sub
	
	Sub Load_DeleteLanguage()
		
	End Sub
	
	Sub Load_CompileLanguage()
		
	End Sub
	
	Sub Load_AboutLanguage()
		
	End Sub
	
	Sub PostLanguage()
		
	End Sub
	
    ''' <summary>
    ''' Enables and redraws Apply when the tab at index 1 or index 4 is chosen, and also redraws the
    ''' master path text box on index 4; other tabs leave Apply as it is.
    ''' </summary>
    Private Sub SSTabPreferences_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabPreferences.SelectedIndexChanged
        Static LastSelect As Short = SSTabPreferences.SelectedIndex

        If SSTabPreferences.SelectedIndex = 1 Then
            cmdApply.Enabled = True
            cmdApply.Refresh()
        End If
        If SSTabPreferences.SelectedIndex = 4 Then
            cmdApply.Enabled = True
            cmdApply.Refresh()
            txtEnterNewMaster.Refresh()
        End If

        LastSelect = SSTabPreferences.SelectedIndex

    End Sub
	
	Sub FanucmLanguage()
		
	End Sub
	
	Sub FanuctLanguage()
		
	End Sub
	
	Sub HeidenmLanguage()
		
	End Sub
	
	Sub CinmLanguage()
		
	End Sub
	
	Sub FadalmLanguage()
		
	End Sub
	
	Sub OkumalLanguage()
		
	End Sub
	
    ''' <summary>
    ''' Fills both colour lists with the same sixteen names, whose positions 0 to 15 are the colour
    ''' numbers stored in univ.ini, then selects the position equal to SaveBackColor or
    ''' SaveForeColor. Callers must clear the lists first, or the names are appended a second time.
    ''' A stored number outside 0 to 15 selects nothing, and each selection raises the matching
    ''' handler, which writes the same number back.
    ''' </summary>
    Sub AddColors()
        Dim I As Integer

        cboBackColor.Items.Add("Black")
        cboBackColor.Items.Add("Blue")
        cboBackColor.Items.Add("Green")
        cboBackColor.Items.Add("Cyan")
        cboBackColor.Items.Add("Red")
        cboBackColor.Items.Add("Magenta")
        cboBackColor.Items.Add("Yellow")
        cboBackColor.Items.Add("White")
        cboBackColor.Items.Add("Gray")
        cboBackColor.Items.Add("LightBlue")
        cboBackColor.Items.Add("LightGreen")
        cboBackColor.Items.Add("LightCyan")
        cboBackColor.Items.Add("LightRed")
        cboBackColor.Items.Add("LightMagenta")
        cboBackColor.Items.Add("LightYellow")
        cboBackColor.Items.Add("BrightWhite")

        For I = 0 To 15
            If I = SaveBackColor Then cboBackColor.SelectedIndex = I
        Next

        cboForeColor.Items.Add("Black")
        cboForeColor.Items.Add("Blue")
        cboForeColor.Items.Add("Green")
        cboForeColor.Items.Add("Cyan")
        cboForeColor.Items.Add("Red")
        cboForeColor.Items.Add("Magenta")
        cboForeColor.Items.Add("Yellow")
        cboForeColor.Items.Add("White")
        cboForeColor.Items.Add("Gray")
        cboForeColor.Items.Add("LightBlue")
        cboForeColor.Items.Add("LightGreen")
        cboForeColor.Items.Add("LightCyan")
        cboForeColor.Items.Add("LightRed")
        cboForeColor.Items.Add("LightMagenta")
        cboForeColor.Items.Add("LightYellow")
        cboForeColor.Items.Add("BrightWhite")

        For I = 0 To 15
            If I = SaveForeColor Then cboForeColor.SelectedIndex = I
        Next

    End Sub
	
    ''' <summary>
    ''' Turns the raw univ.ini lines in SFontSize, SFontStyle, SFont, SBack and SFore into
    ''' SaveFontSize, SaveFontStyle, SaveFont, SaveBackColor and SaveForeColor. Each line carries a
    ''' 21-character "label = " prefix, so Mid from character 22 for the line's full length returns
    ''' just the value part, and a line shorter than 22 characters yields an empty string.
    ''' </summary>
    Sub LoadFonts()
        Dim I As Integer, MyLen As Short
        Dim Sav_Font As String
        Dim Sav_Back As String
        Dim Sav_Fore As String
        Dim MyLen1 As Short

        Dim ForeOrBack As Integer

        MyLen = Len(SFontSize)
        ' Only the sixteen listed sizes are accepted; for example, "Font Size          = 14" gives
        ' "14" and sets 14, while any other text leaves SaveFontSize unchanged.
        Dim MyStr As String = Mid(SFontSize, 22, MyLen)
        If MyStr = "8" Then SaveFontSize = 8
        If MyStr = "9" Then SaveFontSize = 9
        If MyStr = "10" Then SaveFontSize = 10
        If MyStr = "11" Then SaveFontSize = 11
        If MyStr = "12" Then SaveFontSize = 12
        If MyStr = "14" Then SaveFontSize = 14
        If MyStr = "16" Then SaveFontSize = 16
        If MyStr = "18" Then SaveFontSize = 18
        If MyStr = "20" Then SaveFontSize = 20
        If MyStr = "22" Then SaveFontSize = 22
        If MyStr = "24" Then SaveFontSize = 24
        If MyStr = "26" Then SaveFontSize = 26
        If MyStr = "28" Then SaveFontSize = 28
        If MyStr = "36" Then SaveFontSize = 36
        If MyStr = "48" Then SaveFontSize = 48
        If MyStr = "72" Then SaveFontSize = 72

        MyLen = Len(SFontStyle)
        ' The style accepts only "0" to "3"; other text keeps the earlier SaveFontStyle.
        MyStr = Mid(SFontStyle, 22, MyLen)
        If MyStr = "0" Then SaveFontStyle = 0
        If MyStr = "1" Then SaveFontStyle = 1
        If MyStr = "2" Then SaveFontStyle = 2
        If MyStr = "3" Then SaveFontStyle = 3

        MyLen = Len(SFont)
        ' The font name is taken without a check, so an empty or unknown name goes on to the load
        ' code's family search, which then uses its fallback.
        MyStr = Mid(SFont, 22, MyLen)
        SaveFont = MyStr

        MyLen = Len(SBack)
        MyLen1 = Len(SFore)
        Sav_Back = Mid(SBack, 22, MyLen)
        Sav_Fore = Mid(SFore, 22, MyLen1)

        ' One loop handles both colours: pass 1 parses the back value and pass 2 the fore value,
        ' and each text from "0" to "15" gives the same number in I.
        For ForeOrBack = 1 To 2
            If ForeOrBack = 1 Then MyStr = Sav_Back
            If ForeOrBack = 2 Then MyStr = Sav_Fore
            If MyStr = "0" Then I = 0
            If MyStr = "1" Then I = 1
            If MyStr = "2" Then I = 2
            If MyStr = "3" Then I = 3
            If MyStr = "4" Then I = 4
            If MyStr = "5" Then I = 5
            If MyStr = "6" Then I = 6
            If MyStr = "7" Then I = 7
            If MyStr = "8" Then I = 8
            If MyStr = "9" Then I = 9
            If MyStr = "10" Then I = 10
            If MyStr = "11" Then I = 11
            If MyStr = "12" Then I = 12
            If MyStr = "13" Then I = 13
            If MyStr = "14" Then I = 14
            If MyStr = "15" Then I = 15
            If ForeOrBack = 1 Then SaveBackColor = I
            If ForeOrBack = 2 Then SaveForeColor = I
        Next

    End Sub
	
	Sub ApplyFonts()
		
	End Sub
	
	''' <summary>
	''' Rewrites univ.ini from Previous exactly as last read, substituting only the master ATR path
	''' as the fifth line and writing Previous(7) rather than Preferences as the first. The load
	''' sequence calls it when it replaces the master path, after all eighteen lines are in
	''' Previous, so the other seventeen lines are kept. An error shows a message, closes file 1 and
	''' resets the cursor.
	''' </summary>
	Sub SaveUnivINI()

        Dim File1 As String, Title As Object, Message As Object
        Me.Cursor = Cursors.WaitCursor

        File1 = My.Application.Info.DirectoryPath & "\univ.ini"
        On Error GoTo Err_SaveUnivINI
        FileOpen(1, File1, OpenMode.Output)

        PrintLine(1, Previous(7))
        PrintLine(1, Previous(0))
        PrintLine(1, Previous(1))
        PrintLine(1, Previous(2))
        PrintLine(1, MasterATRDirectory)
        PrintLine(1, Previous(4))
        PrintLine(1, Previous(5))
        PrintLine(1, Previous(6))
        PrintLine(1, Previous(8))
        PrintLine(1, Previous(9))
        PrintLine(1, Previous(10))
        PrintLine(1, Previous(11))
        PrintLine(1, Previous(12))
        PrintLine(1, Previous(13))
        PrintLine(1, Previous(14))
        PrintLine(1, Previous(15))
        PrintLine(1, Previous(16))
        PrintLine(1, Previous(17))
        FileClose(1)
        Me.Cursor = Cursors.Default

        Exit Sub

Err_SaveUnivINI: 
        Message = Err.Description
        Title = Me.Text
        MsgBox(Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, Title)
        FileClose(1)
        Me.Cursor = Cursors.Default
        Exit Sub

    End Sub
	
    ''' <summary>
    ''' Resets the four editors.ini values to "None", reads the file's eight lines into Options,
    ''' then fills cboMPSEditor from MPSVersion(1) up to the first empty entry or 100 entries. A
    ''' saved version that matches an item selects it and takes MPSEditorPath from the same 1-based
    ''' index; with "None", the first item is chosen; an empty list disables the combo. A read
    ''' error, such as a missing file, jumps to Err_MPSEditor before the list is refilled.
    ''' </summary>
    Sub MPSEditor()
        Dim FileName As String
        Dim Ascii As String
        Dim Title As Object
        Dim Message As Object
        Dim FSO As Object
        Dim I As Integer

        ' EDMEditor resets and rereads the same four values, so whichever of the two runs last
        ' decides Options; if its read fails, all four stay "None" even when the other read
        ' succeeded.
        Options(2) = "None"
        Options(4) = "None"
        Options(6) = "None"
        Options(8) = "None"

        FileName = My.Application.Info.DirectoryPath & "\editors.ini"
        On Error GoTo Err_MPSEditor
        FileOpen(1, FileName, OpenMode.Input)

        Options(1) = LineInput(1)
        Options(2) = LineInput(1)
        Options(3) = LineInput(1)
        Options(4) = LineInput(1)
        Options(5) = LineInput(1)
        Options(6) = LineInput(1)
        Options(7) = LineInput(1)
        Options(8) = LineInput(1)
        FileClose(1)

        Dim ListIndex As Short
        ListIndex = 0
        cboMPSEditor.Items.Clear()

        'MPS Editor
        For I = 1 To 100
            If MPSVersion(I) <> "" Then
                cboMPSEditor.Items.Add(MPSVersion(I))
                ListIndex = ListIndex + 1
            Else
                Exit For
            End If
        Next

        If Options(2) <> "None" Then
            If ListIndex > 0 Then
                Dim WasFound As Integer
                WasFound = cboMPSEditor.Items.Count
                For I = 1 To WasFound
                    ' Selecting an item raises cboMPSEditor_SelectedIndexChanged, which overwrites
                    ' Options(2) and Options(4) with the item text and the MPSVersionPath entry.
                    ' If no item matches the saved version, nothing is selected and MPSEditorPath
                    ' keeps its earlier value.
                    If Options(2) = GetItemString(cboMPSEditor, I - 1) Then
                        cboMPSEditor.SelectedIndex = I - 1
                        MPSEditorPath = MPSVersionPath(I)
                        Exit For
                    End If
                Next
            Else
                cboMPSEditor.Enabled = False
            End If
        Else
            If ListIndex > 0 Then
                cboMPSEditor.SelectedIndex = 0
                MPSEditorPath = MPSVersionPath(1)
            Else
                cboMPSEditor.Enabled = False
            End If
        End If

' Successful runs fall through to this label too; clearing the error object when no error is set
' has no effect.
Err_MPSEditor: 
        Err.Clear()
    End Sub
	
    ''' <summary>
    ''' Same steps as MPSEditor, applied to cboEDMEditor and the EDMVersion tables. A matched
    ''' version sets EDMEditorPath and EDMEditorSetupPath from the same EDMVersionPath entry and
    ''' EDMHelpPath from EDMVersionHelpPath, while the default first-item branch sets only
    ''' EDMEditorPath and leaves the other two as they were.
    ''' </summary>
    Sub EDMEditor()
        Dim FileName As String
        Dim Ascii As String
        Dim Title As Object
        Dim Message As Object
        Dim FSO As Object
        Dim I As Integer

        Options(2) = "None"
        Options(4) = "None"
        Options(6) = "None"
        Options(8) = "None"

        FileName = My.Application.Info.DirectoryPath & "\editors.ini"
        On Error GoTo Err_EDMEditor
        FileOpen(1, FileName, OpenMode.Input)

        Options(1) = LineInput(1)
        Options(2) = LineInput(1)
        Options(3) = LineInput(1)
        Options(4) = LineInput(1)
        Options(5) = LineInput(1)
        Options(6) = LineInput(1)
        Options(7) = LineInput(1)
        Options(8) = LineInput(1)
        FileClose(1)

        Dim ListIndex As Short
        ListIndex = 0
        cboEDMEditor.Items.Clear()

        For I = 1 To 100
            If EDMVersion(I) <> "" Then
                cboEDMEditor.Items.Add(EDMVersion(I))
                ListIndex = ListIndex + 1
            Else
                Exit For
            End If
        Next

        If Options(6) <> "None" Then
            If ListIndex > 0 Then
                Dim WasFound As Integer
                WasFound = cboEDMEditor.Items.Count
                For I = 1 To WasFound
                    If Options(6) = GetItemString(cboEDMEditor, I - 1) Then
                        cboEDMEditor.SelectedIndex = I - 1
                        EDMEditorPath = EDMVersionPath(I)
                        EDMEditorSetupPath = EDMVersionPath(I)
                        EDMHelpPath = EDMVersionHelpPath(I)
                        Exit For
                    End If
                Next
            Else
                cboEDMEditor.Enabled = False
            End If
        Else
            If ListIndex > 0 Then
                cboEDMEditor.SelectedIndex = 0
                EDMEditorPath = EDMVersionPath(1)
            Else
                cboEDMEditor.Enabled = False
            End If
        End If

Err_EDMEditor: 
        Err.Clear()
    End Sub

    Private Sub optWindows_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblCTLPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
