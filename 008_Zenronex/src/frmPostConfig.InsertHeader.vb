' Loads the settings stored in the text file named by PostName into this form's controls, one
' setting per pass over the file. Five loader calls run first, and then the keyword strings used
' to build search lines are set. Each pass then opens the file as number 1, gives its control a
' default, reads from the top until the first matching line, copies the value and closes the file.
' Keys come from the PostActual array or are literal, and a value is taken from the matched line,
' its last character, a fixed column, or the line one or six lines below. Two block scans also
' collect the list entries that are not ignored into AttachQuestion and SetupQuestion, and one
' pass builds the Library text.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Every pass below reuses file number 1 and closes it before the next FileOpen, so no other
    ''' file may be open under that number when this runs. Because each pass restarts at the first
    ''' line, the order of keys inside the file does not matter. Only the first matching line
    ''' counts, and a pass that finds no match leaves the default assigned just before its loop.
    ''' </summary>
    Public Sub InsertHeader()

        ' Any runtime failure jumps to INSERT_HEADER_ERR. Examples are a missing file, a read past
        ' the end of the file, or a negative length passed to Mid. The handler reports the error
        ' and resumes with the statement after the failing one, so the remaining settings are
        ' still attempted.
        On Error GoTo INSERT_HEADER_ERR

        ' PostActual, IgnoredAttach and IgnoredSetup are read below but not assigned in this
        ' method. They must therefore hold their keys before any scan starts, which is why these
        ' five calls come first.
        LoadPostActual()
        LoadSectionActual()
        Ignored_Sections()
        Ignored_Attachable()
        Ignored_Setup()
        ' These keyword strings are appended to PostActual keys to form the exact whole lines
        ' searched for, such as PostActual(4) & T. Assigning them here means every comparison
        ' below uses the same spelling.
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
        ' Both question strings are only appended to further down. Clearing them here keeps a
        ' second call from collecting the same entries twice.
        AttachQuestion = ""
        SetupQuestion = ""
        Dim Header As String = ""

        'READ TCL
        FileOpen(1, PostName, OpenMode.Input)
        ' Two-axis is the default. Only the first line that equals one of the two system values
        ' changes it, and the scan stops there. The two sign-front boxes stay disabled unless the
        ' four-axis value is found.
        opt2Axis.Checked = True
        chkSignXFront.Enabled = False
        chkSignIFront.Enabled = False
        Do Until EOF(1)
            Section = LineInput(1)
            ' The two-axis branch clears every other axis option and the multi-turret library
            ' name. The four-axis branch sets only the two- and four-axis options, enables the
            ' sign-front boxes and fills in the multi-turret library name.
            If Section = ":SYSTEM=LATHE" Then
                opt2Axis.Checked = True
                opt4Axis.Checked = False
                opt6Axis.Checked = False
                opt8Axis.Checked = False
                txtMultiTurretLib.Text = ""
                Exit Do
            ElseIf Section = ":SYSTEM=LATHE4AX" Then
                opt2Axis.Checked = False
                opt4Axis.Checked = True
                chkSignXFront.Enabled = True
                chkSignIFront.Enabled = True
                txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
                Exit Do
            End If
        Loop

        ' Closing and reopening the file rewinds it to the first line, which each following pass
        ' needs because it searches from the top.
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The three number-format boxes, elements 1 to 3, use keys PostActual(4) to PostActual(6).
        ' A line must equal the key followed by T or F with nothing else, so any other suffix or
        ' trailing text leaves the default unchecked state.
        chkNumFormat(1).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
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

        FileOpen(1, PostName, OpenMode.Input)
        chkNumFormat(2).CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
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
        Do Until EOF(1)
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
        ' The five quadrant options map suffixes to elements as follows: T selects 1, NO181
        ' selects 2, NO360 selects 3, F selects 4 and COORD selects 5. Element 1 is the default.
        ' Each branch sets all five explicitly, so one option is left checked whichever suffix
        ' matches.
        optQuad(1).Checked = True
        optQuad(2).Checked = False
        optQuad(3).Checked = False
        optQuad(4).Checked = False
        optQuad(5).Checked = False
        Do Until EOF(1)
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
        ' Spaces default to checked, so only an exact F-suffixed PostActual(8) line clears the
        ' box.
        chkSpaces.CheckState = System.Windows.Forms.CheckState.Checked
        Do Until EOF(1)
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
        ' The first arc option is the default. A CENTER suffix keeps it, and a RADIAL suffix
        ' selects the second option instead.
        optArc(1).Checked = True
        optArc(2).Checked = False
        Do Until EOF(1)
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
        ' With Option Strict Off, the integer default becomes the text "1". This pass and the next
        ' three use InStr, so the key may appear anywhere in the line, and any nonzero position
        ' counts as True. VB.Right keeps only the last character of the line, so a matching line
        ' ending in "12" yields "2".
        cboMetric(1).Text = 1
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(10)) Then
                cboMetric(1).Text = VB.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The three global combos, elements 1 to 3, default to 3, 4 and 2. They use keys
        ' PostActual(11) to PostActual(13) with the same last-character rule as the metric combo.
        cboGlobal(1).Text = 3
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(11)) Then
                cboGlobal(1).Text = VB.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        cboGlobal(2).Text = 4
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(12)) Then
                cboGlobal(2).Text = VB.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        cboGlobal(3).Text = 2
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(13)) Then
                cboGlobal(3).Text = VB.Right(Section, 1)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Both integer-format boxes default to checked. Each needs an exact F-suffixed line, from
        ' PostActual(14) or PostActual(15), to be cleared.
        chkIntFormat(1).CheckState = System.Windows.Forms.CheckState.Checked
        Do Until EOF(1)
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
        Do Until EOF(1)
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

        FileOpen(1, PostName, OpenMode.Input)
        ' Besides the check box, this pass enables or disables the lathe spindle-operation frame.
        ' If neither the T nor the F line exists, the frame keeps the state it had before this
        ' call.
        chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(16) & T Then
                chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Checked
                fraLatheSpindleOperation.Enabled = True
                Exit Do
            ElseIf Section = PostActual(16) & F Then
                chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Unchecked
                fraLatheSpindleOperation.Enabled = False
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The value is read as three characters starting at column 15. A matching line shorter
        ' than 15 characters gives an empty string, which the check after the loop turns back into
        ' "100". Longer values are cut, so "1000" in those columns shows as "100".
        txtMaxLine.Text = "100"
        Do Until EOF(1)
            Section = LineInput(1)
            If InStr(Section, PostActual(20)) Then
                txtMaxLine.Text = VB.Mid(Section, 15, 3)
                Exit Do
            End If
        Loop
        If txtMaxLine.Text = "" Then
            txtMaxLine.Text = "100"
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' For this pass and the other six-line passes, the value sits on the sixth line after the
        ' exact key line, here PostActual(25). The first five lines after the key are read and
        ' discarded. If the file ends inside those six reads, each remaining read raises an error
        ' that the handler reports.
        txtMachineName.Text = "MORI SEIKI"
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(25) Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                ' Mid from column 14 with length Len - 13 keeps everything after the first 13
                ' characters. For example, a 20-character line gives length 7, covering characters
                ' 14 to 20. A line shorter than 13 characters gives a negative length, so Mid
                ' raises an error; the handler resumes at Exit Do and the default stays.
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtMachineName.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        ' This restores the default when the value line has exactly 13 characters, because Mid
        ' then returns an empty string.
        If txtMachineName.Text = "" Then
            txtMachineName.Text = "MORI SEIKI"
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The controller name follows the same six-line rule, with key PostActual(26) and its own
        ' default.
        txtController.Text = "ZENRONEX 6T"
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(26) Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtController.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        If txtController.Text = "" Then
            txtController.Text = "ZENRONEX 6T"
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The traverse value follows the six-line rule, with key PostActual(28) and default "250".
        txtTraverse.Text = "250"
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = PostActual(28) Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtTraverse.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        If txtTraverse.Text = "" Then
            txtTraverse.Text = "250"
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The four passes for version, version date, library version and library subversion use
        ' literal attribute-name keys and the six-line rule. A found value is copied and its check
        ' box is checked. An absent or empty value disables the text box. None of these passes
        ' clears the check box or enables the text box, so those keep their state from before this
        ' call.
        txtCAMWorksVersion.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=CAMWORKS VERSION" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtCAMWorksVersion.Text = VB.Mid(Section, 14, CharCount)
                chkCAMWorksVersion.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        If txtCAMWorksVersion.Text = "" Then
            txtCAMWorksVersion.Enabled = False
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The same rule applies here for the version-date attribute and its check box.
        txtCAMWorksVersionDate.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=VERSION DATE" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtCAMWorksVersionDate.Text = VB.Mid(Section, 14, CharCount)
                chkCAMWorksVersionDate.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        If txtCAMWorksVersionDate.Text = "" Then
            txtCAMWorksVersionDate.Enabled = False
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The same rule applies here for the library-version attribute.
        txtLibraryVersion.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=LIBRARY VERSION" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtLibraryVersion.Text = VB.Mid(Section, 14, CharCount)
                chkLibraryVersion.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        If txtLibraryVersion.Text = "" Then
            txtLibraryVersion.Enabled = False
        End If
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The same rule applies here for the library-subversion attribute.
        txtLibrarySubVersion.Text = ""
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=LIBRARY SUBVERSION" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtLibrarySubVersion.Text = VB.Mid(Section, 14, CharCount)
                chkLibrarySubVersion.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        If txtLibrarySubVersion.Text = "" Then
            txtLibrarySubVersion.Enabled = False
        End If
        FileClose(1)

        ' The license and expiration passes only check their boxes when the exact attribute-name
        ' line is found. The six lines are still read, but their text is not stored anywhere.
        ' Neither box is cleared beforehand, so when the line is absent the box keeps its earlier
        ' state.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=SYS LICENSE" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                chkSysLicense.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=SYS EXPIRATION DATE" Then
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                chkLicenseExperationDate.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' This pass resets the dual-spindle box and sets its final state from the literal "=TRUE"
        ' line, replacing what the PostActual(16) pass set. The spindle-operation frame's Enabled
        ' state from that earlier pass is left untouched.
        chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":DUAL_SPINDLE=TRUE" Then
                chkDualSpindle.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' The boolean flags from here to the library pass follow one pattern: reset the box, then
        ' check it only for an exact "=TRUE" line. Any other value, including "=FALSE", leaves the
        ' box unchecked.
        chkSortByTurret.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":SORT_BY_TURRET=TRUE" Then
                chkSortByTurret.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkAllowFirstFeedSyncCannedCycle.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_FIRST_FEED_SYNC_ON_CANNED_CYCLE=TRUE" Then
                chkAllowFirstFeedSyncCannedCycle.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkAllowBaxisOffsetRear.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_B_AXIS_OFFSET_REAR=TRUE" Then
                chkAllowBaxisOffsetRear.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkAllowPartMAXRPM.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_PART_MAX_RPM=TRUE" Then
                chkAllowPartMAXRPM.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkAllowMAXRPMOper.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_MAX_RPM_BY_OPER=TRUE" Then
                chkAllowMAXRPMOper.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkGenericPost.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":GENERIC_POST=TRUE" Then
                chkGenericPost.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        chkTurnBaxisSimultaneus.CheckState = System.Windows.Forms.CheckState.Unchecked
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ALLOW_B_AXIS_SIMULTANEOUS_CUTTING=TRUE" Then
                chkTurnBaxisSimultaneus.CheckState = System.Windows.Forms.CheckState.Checked
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' Library is cleared so that the test after the loop can tell whether a usable library
        ' line was found.
        Library = ""
        Do Until EOF(1)
            Section = LineInput(1)
            ' The first line containing PostActual(29) is the candidate, found with InStr, so it
            ' is not a whole-line match. When opt2Axis is unchecked, the line after it is used
            ' instead. A candidate beginning with StarSection is passed over, and the scan
            ' continues to the next line containing the key.
            If InStr(Section, PostActual(29)) Then
                If opt2Axis.Checked = False Then Section = LineInput(1)
                If VB.Left(Section, 1) <> StarSection Then
                    Dim PostNameEmpty As String
                    Dim limit As Short
                    Dim LibName As String
                    Dim NameCheck As Integer
                    ' This trims PostName from its end, one character per pass, until the last
                    ' character is a backslash, leaving the folder with its trailing "\". For
                    ' example, "C:\P\A.TCL" loses L, C, T, "." and A, then stops at "C:\P\" on the
                    ' sixth check. A name with no backslash is trimmed down to an empty string.
                    limit = Len(PostName)
                    PostNameEmpty = PostName
                    For NameCheck = 1 To limit
                        If VB.Right(PostNameEmpty, 1) = "\" Then
                            Exit For
                        End If
                        PostNameEmpty = VB.Left(PostNameEmpty, limit - NameCheck)
                    Next NameCheck

                    Dim PostNameLength As Short
                    Dim ReverseLibNameLength As Object
                    Dim ActualLibName As String
                    PostNameLength = Len(PostName)
                    ReverseLibNameLength = Len(PostNameEmpty)
                    ' The library file name is the text after the last backslash of the library
                    ' line, or after its "=" when there is no backslash, e.g. "B.LIB".
                    ReverseLibNameLength = PostNameLength - ReverseLibNameLength
                    LibName = PostNameEmpty
                    PostNameLength = Len(LibName) + 9
                    CharCount = Len(Section)
                    ' If the line has neither a backslash nor "=", both searches return 0, and Mid
                    ' from position 1 returns the whole line as the name.
                    ReverseLibNameLength = InStrRev(Section, "\")
                    If ReverseLibNameLength = 0 Then ReverseLibNameLength = InStrRev(Section, "=")
                    ActualLibName = VB.Mid(Section, ReverseLibNameLength + 1)

                    ' The library entry is a separator line followed by ":LIBRARY=" with the post
                    ' file's folder in front of the extracted name, each line ending in CRLF. With
                    ' the folder example above and "B.LIB", the second line reads
                    ' ":LIBRARY=C:\P\B.LIB". The text box shows only the bare name.
                    Library = "*-----------------------------------" & vbCrLf
                    Library = Library & ":LIBRARY=" & LibName & ActualLibName & vbCrLf

                    txtLibrary.Text = ActualLibName
                    txtGeneralLibrary.Text = "LATHE.LIB"

                    PostNameEmpty = LibName & ActualLibName

                    ' The multi-turret label and text box are shown or hidden according to the
                    ' axis option chosen by the first scan. This only happens when a usable
                    ' library line was found.
                    If opt2Axis.Checked = False Then
                        lblMultiTurretLib.Visible = True
                        txtMultiTurretLib.Visible = True
                        txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
                    Else
                        lblMultiTurretLib.Visible = False
                        txtMultiTurretLib.Visible = False
                        txtMultiTurretLib.Text = ""
                    End If

                    Exit Do
                End If
            End If
        Loop
        ' When no usable candidate was found, a fixed library name is written in the same two-line
        ' form. It has no folder prefix, and the text box is updated to match.
        If Library = "" Then
            Library = "*-----------------------------------" & vbCrLf
            Library = Library & ":LIBRARY=ZENRONEX6T.LIB" & vbCrLf
            txtLibrary.Text = "ZENRONEX6T.LIB"
        End If
        FileClose(1)
        FileOpen(1, PostName, OpenMode.Input)

        Dim IgnoredChk As Short
        Dim IgnoredIndex As Integer
        ' Every block that starts with an exact ":ATTRNAME=attachable" line is scanned up to its
        ' ":ATTREND" line. Its list entries that are not ignored are gathered into AttachQuestion.
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=attachable" Then
                Do Until EOF(1)
                    IgnoredChk = 0
                    Section = LineInput(1)
                    ' The GoTo jumps to the label at the end of the outer loop body. The outer
                    ' loop then keeps scanning, so a later attachable block would be collected as
                    ' well.
                    If Section = ":ATTREND" Then GoTo ExitIgnoredAttach
                    ' Mid(Section, 2, 9) tests only characters 2 to 10, so the first character of
                    ' the line can be anything, such as ":" or "*".
                    If Mid(Section, 2, 9) = "ATTRLIST=" Then
                        IgnoredChk = 1
                        For IgnoredIndex = 0 To 1
                            ' A list line is dropped only when it equals IgnoredAttach(0) or
                            ' IgnoredAttach(1) exactly. Elements 0 and 1 are read, so the array
                            ' needs at least two elements.
                            If Section = IgnoredAttach(IgnoredIndex) Then
                                IgnoredChk = 0
                                Exit For
                            End If
                        Next IgnoredIndex
                        If IgnoredChk = 1 Then
                            AttachQuestion = AttachQuestion & Section & vbCrLf
                            ' After a kept entry, the next line is read. It is appended as that
                            ' entry's default only if characters 2 to 13 are "ATTRLISTDEF=".
                            Section = LineInput(1)
                            If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
                                AttachQuestion = AttachQuestion & Section & vbCrLf
                            End If
                        End If
                    End If
                Loop
            End If
ExitIgnoredAttach:
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            ' The reset sits inside the loop before each read, so it runs on every line until a
            ' match. The result is the same as setting the defaults once: checked with a value
            ' when PostActual(32) is found, otherwise unchecked with "0". Unlike the six-line
            ' passes, the value comes from the line directly after the key, cut from column 14 as
            ' before.
            chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtSetupProDefault.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(32) Then
                chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtSetupProDefault.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of the program number.
        FileOpen(1, PostName, OpenMode.Input)
        ' This is the same one-line-offset pattern, with key PostActual(34).
        Do Until EOF(1)
            chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtProName.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(34) Then
                chkProName.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtProName.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' This is the same one-line-offset pattern, with key PostActual(36).
        Do Until EOF(1)
            chkSetupMat.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtSetupMatDefault.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(36) Then
                chkSetupMat.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtSetupMatDefault.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        ' This is the same one-line-offset pattern, with a literal list key.
        Do Until EOF(1)
            chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtCoord.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=chord length" Then
                chkCoord.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtCoord.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of Z-axis for REAR 1 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        ' Each of the sixteen preset passes resets its check box, text box, label and button to
        ' unchecked, "0" and disabled on every line read. On its exact key line, a pass checks and
        ' enables those controls and takes the next line's value from column 14. When the key is
        ' absent, all four controls end unchecked or disabled. The button is a cmdCode element in
        ' some passes and a named button in others.
        Do Until EOF(1)
            chkRear1MainZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear1MainZPreset.Text = "0"
            txtRear1MainZPreset.Enabled = False
            lblRear1MainZPreset.Enabled = False
            cmdCode(13).Enabled = False
            Section = LineInput(1)
            If Section = PostActual(38) Then
                chkRear1MainZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear1MainZPreset.Enabled = True
                lblRear1MainZPreset.Enabled = True
                cmdCode(13).Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear1MainZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for REAR 1 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        ' The rear 1 main X preset uses key PostActual(40) and button cmdCode(14).
        Do Until EOF(1)
            chkRear1MainXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear1MainXPreset.Text = "0"
            txtRear1MainXPreset.Enabled = False
            lblRear1MainXPreset.Enabled = False
            cmdCode(14).Enabled = False
            Section = LineInput(1)
            If Section = PostActual(40) Then
                chkRear1MainXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear1MainXPreset.Enabled = True
                lblRear1MainXPreset.Enabled = True
                cmdCode(14).Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear1MainXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of Z-axis for REAR 1 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        ' The sub-spindle presets use keys PostActual(154) and PostActual(156), and their buttons
        ' are named controls rather than cmdCode elements.
        Do Until EOF(1)
            chkRear1SubZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear1SubZPreset.Text = "0"
            txtRear1SubZPreset.Enabled = False
            lblRear1SubZPreset.Enabled = False
            cmdRear1SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(154) Then
                chkRear1SubZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear1SubZPreset.Enabled = True
                lblRear1SubZPreset.Enabled = True
                cmdRear1SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear1SubZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for REAR 1 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear1SubXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear1SubXPreset.Text = "0"
            txtRear1SubXPreset.Enabled = False
            lblRear1SubXPreset.Enabled = False
            cmdRear1SubXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(156) Then
                chkRear1SubXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear1SubXPreset.Enabled = True
                lblRear1SubXPreset.Enabled = True
                cmdRear1SubXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear1SubXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of Z-axis for FRONT 1 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        ' The front 1 main presets use keys PostActual(42) and PostActual(44), with buttons
        ' cmdCode(15) and cmdCode(25).
        Do Until EOF(1)
            chkFront1MainZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront1MainZPreset.Text = "0"
            txtFront1MainZPreset.Enabled = False
            lblFront1MainZPreset.Enabled = False
            cmdCode(15).Enabled = False
            Section = LineInput(1)
            If Section = PostActual(42) Then
                chkFront1MainZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront1MainZPreset.Enabled = True
                lblFront1MainZPreset.Enabled = True
                cmdCode(15).Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront1MainZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for FRONT 1 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront1MainXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront1MainXPreset.Text = "0"
            txtFront1MainXPreset.Enabled = False
            lblFront1MainXPreset.Enabled = False
            cmdCode(25).Enabled = False
            Section = LineInput(1)
            If Section = PostActual(44) Then
                chkFront1MainXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront1MainXPreset.Enabled = True
                lblFront1MainXPreset.Enabled = True
                cmdCode(25).Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront1MainXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of Z-axis for FRONT 1 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        ' The front 1 sub presets use keys PostActual(158) and PostActual(160).
        Do Until EOF(1)
            chkFront1SubZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront1SubZPreset.Text = "0"
            txtFront1SubZPreset.Enabled = False
            lblFront1SubZPreset.Enabled = False
            cmdFront1SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(158) Then
                chkFront1SubZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront1SubZPreset.Enabled = True
                lblFront1SubZPreset.Enabled = True
                cmdFront1SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront1SubZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for FRONT 1 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront1SubXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront1SubXPreset.Text = "0"
            txtFront1SubXPreset.Enabled = False
            lblFront1SubXPreset.Enabled = False
            cmdFront1SubXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(160) Then
                chkFront1SubXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront1SubXPreset.Enabled = True
                lblFront1SubXPreset.Enabled = True
                cmdFront1SubXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront1SubXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)


        'Add the capability to choose the start of Z-axis for REAR 2 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        ' The second-group presets do not follow their key order. Rear 2 main uses PostActual(162)
        ' and PostActual(164), rear 2 sub uses PostActual(170) and PostActual(172), front 2 main
        ' uses PostActual(166) and PostActual(168), and front 2 sub uses PostActual(174) and
        ' PostActual(176).
        Do Until EOF(1)
            chkRear2MainZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear2MainZPreset.Text = "0"
            txtRear2MainZPreset.Enabled = False
            lblRear2MainZPreset.Enabled = False
            cmdRear2MainZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(162) Then
                chkRear2MainZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear2MainZPreset.Enabled = True
                lblRear2MainZPreset.Enabled = True
                cmdRear2MainZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear2MainZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for REAR 2 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear2MainXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear2MainXPreset.Text = "0"
            txtRear2MainXPreset.Enabled = False
            lblRear2MainXPreset.Enabled = False
            cmdRear2MainXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(164) Then
                chkRear2MainXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear2MainXPreset.Enabled = True
                lblRear2MainXPreset.Enabled = True
                cmdRear2MainXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear2MainXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of Z-axis for REAR 2 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear2SubZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear2SubZPreset.Text = "0"
            txtRear2SubZPreset.Enabled = False
            lblRear2SubZPreset.Enabled = False
            cmdRear2SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(170) Then
                chkRear2SubZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear2SubZPreset.Enabled = True
                lblRear2SubZPreset.Enabled = True
                cmdRear2SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear2SubZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for REAR 2 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRear2SubXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRear2SubXPreset.Text = "0"
            txtRear2SubXPreset.Enabled = False
            lblRear2SubXPreset.Enabled = False
            cmdRear2SubXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(172) Then
                chkRear2SubXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtRear2SubXPreset.Enabled = True
                lblRear2SubXPreset.Enabled = True
                cmdRear2SubXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRear2SubXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of Z-axis for FRONT 2 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2MainZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront2MainZPreset.Text = "0"
            txtFront2MainZPreset.Enabled = False
            lblFront2MainZPreset.Enabled = False
            cmdFront2MainZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(166) Then
                chkFront2MainZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront2MainZPreset.Enabled = True
                lblFront2MainZPreset.Enabled = True
                cmdFront2MainZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront2MainZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for FRONT 2 MAIN spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2MainXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront2MainXPreset.Text = "0"
            txtFront2MainXPreset.Enabled = False
            lblFront2MainXPreset.Enabled = False
            cmdFront2MainXPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(168) Then
                chkFront2MainXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront2MainXPreset.Enabled = True
                lblFront2MainXPreset.Enabled = True
                cmdFront2MainXPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront2MainXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of Z-axis for FRONT 2 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2SubZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront2SubZPreset.Text = "0"
            txtFront2SubZPreset.Enabled = False
            lblFront2SubZPreset.Enabled = False
            cmdFront2SubZPreset.Enabled = False
            Section = LineInput(1)
            If Section = PostActual(174) Then
                chkFront2SubZPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront2SubZPreset.Enabled = True
                lblFront2SubZPreset.Enabled = True
                cmdFront2SubZPreset.Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront2SubZPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        'Add the capability to choose the start of X-axis for FRONT 2 SUB spindle.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkFront2SubXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtFront2SubXPreset.Text = "0"
            txtFront2SubXPreset.Enabled = False
            lblFront2SubXPreset.Enabled = False
            ' The last preset uses cmdCode(36) as its button rather than a named control.
            cmdCode(36).Enabled = False
            Section = LineInput(1)
            If Section = PostActual(176) Then
                chkFront2SubXPreset.CheckState = System.Windows.Forms.CheckState.Checked
                txtFront2SubXPreset.Enabled = True
                lblFront2SubXPreset.Enabled = True
                cmdCode(36).Enabled = True
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtFront2SubXPreset.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        ' This is the same one-line-offset pattern, with key PostActual(46), and "0" when absent.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtMaxrpm.Text = "0"
            Section = LineInput(1)
            If Section = PostActual(46) Then
                chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtMaxrpm.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        ' The seven passes from here to the setup scan use literal ":ATTRLIST=" keys. Each resets
        ' its box and sets "0" as the text default, then takes the value from the following line
        ' starting at column 14.
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkPartNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtPartNumber.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=part number" Then
                chkPartNumber.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtPartNumber.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkPartName.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtPartName.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=job name" Then
                chkPartName.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtPartName.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkCustomerName.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtCustomerName.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=company name" Then
                chkCustomerName.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtCustomerName.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkProgrammer.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtProgrammer.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=programmer" Then
                chkProgrammer.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtProgrammer.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtOperationNumber.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=operation description" Then
                chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtOperationNumber.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkDate.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtDate.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=date" Then
                chkDate.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtDate.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            chkRevision.CheckState = System.Windows.Forms.CheckState.Unchecked
            txtRevision.Text = "0"
            Section = LineInput(1)
            If Section = ":ATTRLIST=revision" Then
                chkRevision.CheckState = System.Windows.Forms.CheckState.Checked
                Section = LineInput(1)
                CharCount = Len(Section)
                CharCount = CharCount - 13
                txtRevision.Text = VB.Mid(Section, 14, CharCount)
                Exit Do
            End If
        Loop
        FileClose(1)

        ' This is the same block collection as the attachable scan, but for blocks that start with
        ' an exact ":ATTRNAME=setup" line. Entries that are not ignored, with their ATTRLISTDEF
        ' lines, are appended to SetupQuestion.
        Dim SetupChk As Short
        FileOpen(1, PostName, OpenMode.Input)
        Do Until EOF(1)
            Section = LineInput(1)
            If Section = ":ATTRNAME=setup" Then
                Do Until EOF(1)
                    SetupChk = 0
                    Section = LineInput(1)
                    ' As in the attachable scan, jumping to the label resumes the outer loop, so
                    ' later setup blocks are also collected.
                    If Section = ":ATTREND" Then GoTo ExitIgnoredSetup
                    If Mid(Section, 2, 9) = "ATTRLIST=" Then
                        SetupChk = 1
                        ' Indices 0 to 26 are compared, so IgnoredSetup must hold at least 27
                        ' elements. With fewer, the handler reports an error for each comparison
                        ' out of range.
                        For IgnoredIndex = 0 To 26
                            If Section = IgnoredSetup(IgnoredIndex) Then
                                SetupChk = 0
                                Exit For
                            End If
                        Next
                        If SetupChk = 1 Then
                            SetupQuestion = SetupQuestion & Section & vbCrLf
                            Section = LineInput(1)
                            ' As in the attachable scan, the line after a kept entry is added only
                            ' when characters 2 to 13 are "ATTRLISTDEF=".
                            If Mid(Section, 2, 12) = "ATTRLISTDEF=" Then
                                SetupQuestion = SetupQuestion & Section & vbCrLf
                            End If
                        End If
                    End If
                Loop
            End If
ExitIgnoredSetup:
        Loop
        FileClose(1)

' Exit Sub keeps the normal path from falling through into the error handler.
Exit Sub
INSERT_HEADER_ERR:
        ' The message uses Msg1 as its text and Msg11 as its title, with an exclamation icon.
        ' Resume Next continues after the failing statement, often inside a scan loop. One bad
        ' file can therefore raise several messages, one for each statement that fails.
        MsgBox(Msg1, vbExclamation, Msg11)
        Resume Next

    End Sub
End Class
