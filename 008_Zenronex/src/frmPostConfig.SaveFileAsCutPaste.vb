Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.IO
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	'**FORM LEVEL VARIABLES
	'**USED FOR GEN,TL AND MISC SECTIONS *****

		Public Sub SaveFileAs()

' Purpose:   The main selection menu item is saved in a new file using the
'            user's name given in THIS SUBROUTINE.  The current options,
'            all output sections for each operation, and the library commands
'            for the general and lathe libraries are put into the FORM.File.
'            These settings are saved and used any time a new file is opened.
'            A new library file is created with the user's name.

    Dim s As String
    Dim l As String


    Dim f As String
    Dim LineString As String
    Dim l1 As String
    Dim l2 As String
Do
l = ""
f = ""

If Template <> "TEMPLATE" Then
    ' OldSource keeps the source that was open before Path is replaced. It is used later to find
    ' the library to copy from.
    If OldSource = "" Then OldSource = Path
    End If
    dlgSaveAsSave.Filter = "Source Files (*.SRC)|*.SRC"
    dlgSaveAsSave.InitialDirectory = My.Application.Info.DirectoryPath
    dlgSaveAsSave.FilterIndex = 1

    On Error GoTo SaveDone
    If dlgSaveAsSave.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub
    End If
    dlgSaveAsSave.FileName = Replace(dlgSaveAsSave.FileName, "/", "\")
    ' A name containing "&" is refused and the dialog reopens. Path keeps its old value.
    If InStr(1, dlgSaveAsSave.FileName, "&", CompareMethod.Text) <> 0 Then
        MsgBox(Msg14, MsgBoxStyle.Exclamation, Msg1)
    Else
        Path = dlgSaveAsSave.FileName
        On Error GoTo Err_Print

        ' Opening the chosen file for input tests whether it exists. A missing file raises an
        ' error that jumps to Err_Print and saves at once. An existing file falls through to the
        ' overwrite prompt below.
        FileOpen(1, Path, OpenMode.Input)
        If Not EOF(1) Then LineString = LineInput(1)
        FileClose(1)

        Dim Response As Short = MsgBox(Msg3 & Path & vbCrLf & vbCrLf & Msg33, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, Msg13)
        ' Yes leaves the loop into Err_Print and saves. No shows the dialog again.
        If Response = vbYes Then Exit Do
    End If
Loop


Err_Print:
    On Error GoTo -1
    On Error GoTo Err_Header

    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor


    Dim I As Integer
    Dim l3 As Short

    Dim l4 As Short


    Dim l5 As String
    Dim l6 As String
    Dim T As String
    Dim OldLib As String

    Me.Text = Path
    'INDENT WILL BE LOADING THE hheader.FORMOM THE FORM, WHICH CAME
    'FROM THE DEFAULT OR WHATEVER THE USER CHANGED.
    'LOAD HEADER AT START OF POST IN
    LoadMachine()
    LoadHeader()
    LoadMisc()
    LoadLathe()
    LoadSetup()
    LoadAttributes()
    LoadGcode()

    Post = ""
        ' The file starts with "*FANUCT" and one SYSTEM line. The 4, 6 and 8 axis options all
        ' write LATHE4AX.
        Post = "*FANUCT" & vbCrLf

    If opt2Axis.Checked = True Then
Post = Post & ":SYSTEM=LATHE" & vbCrLf
 End If
 If opt4Axis.Checked = True Then
Post = Post & ":SYSTEM=LATHE4AX" & vbCrLf
End If
 If opt6Axis.Checked = True Then
Post = Post & ":SYSTEM=LATHE4AX" & vbCrLf
End If
                If opt8Axis.Checked = True Then
Post = Post & ":SYSTEM=LATHE4AX" & vbCrLf
End If

    ' Each Header entry carries its own line ends, so nothing is added between them.
    For I = 1 To 50
    Post = Post & Header(I)
    Next I



    l3 = Len(dlgSaveAsSave.FileName)
    l4 = Len(dlgSaveAsSave.FileName)
    ' l5 is the full chosen name with its last three characters changed. For example, C:\P\A.SRC
    ' becomes C:\P\A.LIB.
    l5 = Strings.Left(dlgSaveAsSave.FileName, l4 - 3)
    l5 = l5 & "LIB"
    l2 =   My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
    l1 = Strings.Left(dlgSaveAsSave.FileName, l3 - l4)
    Dim lNewPostLib1 As Integer, lNewPostLib2 As Integer
	Dim newlibrary1 As New FileInfo(dlgSaveAsSave.FileName)
    l = newlibrary1.DirectoryName

    l = l & "\"

    lNewPostLib1 = Len(l)
    ' This keeps only the file name. For example, with C:\P\A.SRC, l is "C:\P\" (5 characters) out
    ' of 10, so Right gives "A.SRC".
    NewPostLibPath = Strings.Right(dlgSaveAsSave.FileName, l4 - lNewPostLib1)
    lNewPostLib2 = Len(NewPostLibPath)

    'TAKE ANY SOURCE FILE AND GET RID OF THE 3 CHARACTERS ".SRC" AT
    'THE END.  THEN ADD THE NEW THREE CHARACTERS "LIB" AND SAVE THE
    'FILE AS THE SAME .LIB FILE.  THE POST IS USING THE ORIGINAL
    ' NAME FROM THE SOURCE SELECTED BY THE USER.

    NewPostLibPath = Strings.Left(NewPostLibPath, lNewPostLib2 - 3)
    NewPostLibPath = NewPostLibPath & "LIB"

    'GET RID OF THE .LIB PATH ADDED TO THE MACHINE CFG FILE WITH
    'THE SETMACHINE.FRM AND ONLY USE THE ORIGINAL FILE NAME SELECTED
    'BY THE USER AND .LIB.  THIS TAKES OUT LIBRARY PATH SELECTED
    'WHEN CREATING NEW MACHINE CONFIGURUTION FILES IN THIS PROGRAM.

    NewSavePostPath = dlgSaveAsSave.FileName
    'REGARDLESS OF THE MACHINE CONFIGURATION FILE LIBRARY PATHS SPEC-
    'IFIED CONVERT ALL LIBRARY PATHS TO PROG FILES LIBRARY FILES.

    Call ConvertLibraryPath()

    l6 = "*-----------------------------------" & vbCrLf
    'LOOK AT OPTION 2 AND SEE IF USER SAID MULTI-TURRET
    If opt2Axis.Checked = True Then
        ' For 2-axis, the post library comes before the general library. The multi-turret options
        ' put the multi-turret library first.
        Post = Post & Machine & l6 & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
    End If
    If opt4Axis.Checked = True Then
        Post = Post & Machine & l6 & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
    End If
    If opt6Axis.Checked = True Then
        Post = Post & Machine & l6 & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
    End If
    If opt8Axis.Checked = True Then
        Post = Post & Machine & l6 & ":LIBRARY=" & NewMultiTurretLibPath & vbCrLf & ":LIBRARY=" & NewPostLibPath & vbCrLf & ":LIBRARY=" & NewGeneralLibPath & vbCrLf & Attach & Setup
    End If
    For I = 1 To 500
        Post = Post & LatheOper(I)
    Next I


    ' For ProCAM, tool data goes after the operation lines and before the output sections.
    If Product = "ProCAM" Then
        Call ConfigureTools()
        Call ConvertIncludePath()
        Post = Post & ToolFile
    End If

    'INSERT TOOL DATA AFTER THIS SECTION

    'SEND ALL CHECKED SECTIONS TO FILE
    'DONT SEND IF NONE WAS CHECKED.

    For I = 0 To 13
        ' "None" writes the section name with no code body, so the section still exists in the
        ' post.
        If SectionNumber(I) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I)
        End If
    Next I
    ' SetRpm
    ' Feed
    ' Tolerance
    ' Clearance
    '----------------------------------
    For I = 86 To 101
        ' From here on, SectionName runs three places ahead of SectionNumber. For example,
        ' SectionName(86) is paired with SectionNumber(83).
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    'START_GRV SET IN OPTIONS.FRM
    For I = 108 To 109
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    For I = 14 To 18
        If SectionNumber(I) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I)

            'FORCED END_BOUND NOT CHECKED AFTER SOME SECTIONS ARE CHECKED
            'AND REQUIRED AFTER OTHER SECTIONS
            If I = 17 Then
                ' Each checked button among optSeq(4) to (6) appends a SAVE_P line after the
                ' section text.
                If optSeq(4).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                If optSeq(5).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                If optSeq(6).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
            End If
            If I = 18 Then
                If optSeq(4).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                If optSeq(5).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
                If optSeq(6).Checked = True Then Post = Post & ":T:N<""%1LT"":SAVE_P><EOL>" & vbCrLf
            End If
        End If
        ' When optSeq(4), (5) or (6) is checked, END_BOUNDARY with SAVE_Q is written even if
        ' section 18 itself is "None".
        If I = 18 Then
            If optSeq(4).Checked = True Then
                Post = Post & "*" & vbCrLf
                Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
                Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
            End If
            If optSeq(5).Checked = True Then
                Post = Post & "*" & vbCrLf
                Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
                Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
            End If
            If optSeq(6).Checked = True Then
                Post = Post & "*" & vbCrLf
                Post = Post & ":SECTION=END_BOUNDARY" & vbCrLf
                Post = Post & ":T:N<""%1LT"":SAVE_Q><EOL>" & vbCrLf
            End If
        End If
    Next I

    ' Start_Latheparm
    ' NC_Call
    '----------------------------------
    For I = 60 To 65
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    For I = 19 To 29
        If SectionNumber(I) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I)
        End If
    Next I

    For I = 56 To 58
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    For I = 37 To 40
        If SectionNumber(I) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I)
        End If
    Next I


    'SEND SAVE_ LAST_TURRET SECTIONS AND SPINDLE CONTROLS
    ' Sfm
    ' Spindle
    '----------------------------------
    For I = 110 To 114
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    For I = 30 To 32
        If SectionNumber(I) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I)
        End If
    Next I

    ' Coolant
    '----------------------------------
    For I = 55 To 55
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I


    ' Gear_Range
    ' Teach_Mode
    '----------------------------------
    For I = 33 To 34
        If SectionNumber(I) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I)
        End If
    Next I
    ' Cutcom
    '----------------------------------
    For I = 35 To 36
        If SectionNumber(I) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I)
        End If
    Next I

    ' Optcutcom
    '----------------------------------
    For I = 102 To 105
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    ' OpStop
    ' Manual
    ' Start_Point
    ' Preparatory_Functions
    ' Canned_Code
    ' Linear
    ' Arc
    ' DWELL
    ' Rapid_Positioning
    ' Rotatry_Axis
    ' END_CC,CC_NC  FOR OFFSETS
    '----------------------------------
    For I = 66 To 85
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    For I = 106 To 107
        If SectionNumber(I - 3) = "None" Then
            Post = Post & NoCodeSectionName(I)
        Else
            Post = Post & SectionName(I) & SectionNumber(I - 3)
        End If
    Next I

    'NOTE THAT THIS IS SENDING SAVED SECTIONCOOKED WITH FORM MODULE VARIABLES
    'NOT SENT WITH SECTIONTEXT ARRAY FROM G-CODE.
    For I = 0 To 200
        ' The saved sections end at the first empty entry. Each entry gets a "*" line and its own
        ' SECTION header.
        If SavedSections(I) = "" Then Exit For
        Post = Post & "*" & vbCrLf
        Post = Post & ":SECTION=" & MscSections(I) & vbCrLf
        Post = Post & SavedSections(I)
    Next I

    '**HERE TO INCORPORATE ACTUAL MISC SECTIONS TEXT
    ' PROGRAM_STOP
    ' OPTIONAL_STOP
    ' STOP_PUNCH
    '----------------------------------

    'Only send optional stop or program stop section  if connected to subprogram
    If chkOperCW(1).CheckState = System.Windows.Forms.CheckState.Checked Or chkOperCW(2).CheckState = System.Windows.Forms.CheckState.Checked Then
        Post = Post & "*" & vbCrLf
        Post = Post & ":SECTION=PROGRAM_STOP" & vbCrLf
        Post = Post & ":T:<N><M:00><EOL>" & vbCrLf
        Post = Post & "*" & vbCrLf
        Post = Post & ":SECTION=OPTIONAL_STOP" & vbCrLf
        Post = Post & ":T:<N><M:01><EOL>" & vbCrLf
    End If

    'POST_START
    'ADD IN MISC SECTION STRING
    'THEN ADD IN MISC PARMS STRING
    Post = Post & MiscSections & MiscPostParam & McodeGcodeParam

    ' HEADER SET
    For I = 46 To 46
        ' An empty value, "None", or text starting with a line break writes only the name. "*END
        ' COMMENTS" always closes the file.
        If SectionNumber(I) = "" Or Strings.Left(SectionNumber(I), 4) = "None" Or Strings.Left(SectionNumber(I), 2) = vbCrLf Then
            Post = Post & NoCodeSectionName(I) + vbCrLf + "*END COMMENTS"
        Else
            Post = Post & SectionName(I) & SectionNumber(I) + vbCrLf + "*END COMMENTS"
        End If
    Next I
    '----------------------------------

    FileOpen(1, Path, OpenMode.Output)
    On Error GoTo Err_Header
    PrintLine(1, Post)
    FileClose(1)


    s = ""
    T = ""
    FileOpen(1, Path, OpenMode.Input)

    On Error GoTo Err_Header
    Do While EOF(1) = False
        s = LineInput(1)
        l3 = Len(s)
        ' Sections are joined without line breaks, so one section's last "<EOL>" can run into the
        ' next section's "*". This pass puts that "*" on its own line. For example, ":T:<N><EOL>*"
        ' becomes ":T:<N><EOL>" and "*".
        If Strings.Right(s, 6) = "<EOL>*" Then
            s = Strings.Left(s, l3 - 1)
            T = T & s & vbCrLf & "*" & vbCrLf

        Else
            T = T & s & vbCrLf
        End If
    Loop

    FileClose(1)

    FileOpen(1, Path, OpenMode.Output)
    On Error GoTo Err_Header
    PrintLine(1, T)
    FileClose(1)

    l5 = l1 & l5


    'ASSUME IT EXISTS UNLESS NEW MASTER SOURCE WAS OPENED.  IF NO NEW MASTER
    'SOURCE THEN THERE WAS NO SOURCE OPENED FROM THE LIB_CFG.FRM DIALOG AND WE
    'DO NOT SAVE OVER THE LIBFILE BUT DO LOOK FOR IT AFTER SAVEING AND USE IT
    'TO CREATE A LIBFILE FROM THE TEMPLATE LIB FILE

    'IF IT IS THE FIRST SAVE FROM TEMPLATE SRC FILE THEN SAVE THE NEWLY CREATED LIB TEMPLATE AFTER
    'ADDING THE FILES PROPERTIES, OTHERWISE LOOK FOR OLDER LIBRARY TO UPDATE.
    If Template = "TEMPLATE" Then
        ' On the first save from a template, the library comes from the master folder. Template is
        ' switched so later saves copy from the previous source's library.
        l = l2 & txtLibrary.Text
        Template = "NO_TEMPLATE"
        OldLib = l
    Else
        l3 = Len(OldSource)
        ' The old source's library has the same name with LIB in place of its extension. For
        ' example, C:\P\OLD.SRC gives C:\P\OLD.LIB.
        l = Strings.Left(OldSource, l3 - 3)
        l = l & "LIB"
        OldLib = l
    End If



    'CHECK TO SEE IF SECTION CALC_REG_P_SEQ EXISTS IN LIB
    'LOOK AT LIB BEING LOADED OR THE FIRST SAVE FROM TEMPLATE SRC AND LIB FILE IMPORTED.
    Dim exist_p_seq As Integer = 0
    FileOpen(1, l, OpenMode.Input)

    ' The scan stops at the first CALC_REG_P_SEQ header line.
    Do While EOF(1) = False
        s = LineInput(1)

        If s = ":SECTION=CALC_REG_P_SEQ(NVAL)" Then
            exist_p_seq = 1
            Exit Do
        End If
        If EOF(1) Then Exit Do
    Loop
    FileClose(1)


    f = ""
    Dim newstring As String = "Yes"
    FileOpen(1, l, OpenMode.Input)

    Do While EOF(1) = False
        s = LineInput(1)
        ' Copies the old library into f. Inside CALC_START_OPERATION, up to 200 lines are scanned
        ' for the program stop call. If the call is not found, newstring stays "No" and the call
        ' is inserted later.
        If s = ":SECTION=CALC_START_OPERATION" Then

            newstring = "No"
            f = f & s & vbCrLf


            ' A match is appended to f and then leaves the loop.
            For I = 1 To 200
                s = LineInput(1)
                If s = ":C: CALL(CALC_POST_PROGRAM_STOP)" Then
                    newstring = "Yes"
                    f = f & s & vbCrLf
                    Exit For
                End If
                f = f & s & vbCrLf
                If EOF(1) Then Exit For
            Next I
            If EOF(1) Then Exit Do
        Else
            f = f & s & vbCrLf
        End If

        If EOF(1) Then Exit Do
    Loop
    FileClose(1)

    'MUST PUT THE P_SEQ OR SEQ BUILD LINES IN THIS OPERATION

    '''''''''''''''''''''''''''''''''''
    '''  LIB FILE IS NOW CORRECT    ''
    l = l5
    ' The new library is written next to the new source under the l5 name. All of f is read and
    ' the input closed first, so the old and new names may be the same file.
    FileOpen(1, l, OpenMode.Output)
    PrintLine(1, f)


    'PUT P_SEQ STUFF AT THE END OF THE FILE FOR ANY OF THE
    'MACROS IN A SOURCE FILE.


    If optSeq(4).Checked = True Or optSeq(5).Checked = True Or optSeq(6).Checked = True Then
        ' The P and Q register sections are appended only when the old library lacks
        ' CALC_REG_P_SEQ. Otherwise the sections would be duplicated.
        If exist_p_seq = 0 Then
            PrintLine(1, "*-----------------------------------")
            PrintLine(1, "*")
            PrintLine(1, ":SECTION=CALC_REG_P_SEQ(NVAL)")
            PrintLine(1, "*")
            PrintLine(1, "*   P Sequence register")
            PrintLine(1, "*")
            PrintLine(1, ":C: SETON()")
            PrintLine(1, ":C: NVAL=(P_SEQ+1)")
            PrintLine(1, ":C: SAVE_P=NVAL")
            PrintLine(1, "*-----------------------------------")
            PrintLine(1, "*")
            PrintLine(1, ":SECTION=CALC_REG_Q_SEQ(NVAL)")
            PrintLine(1, "*")
            PrintLine(1, "*   Q Sequence register")
            PrintLine(1, "*")
            PrintLine(1, ":C: SETON()")
            ' Q takes the next value after P_SEQ and also advances P_SEQ. P only reads it.
            PrintLine(1, ":C: NVAL=(P_SEQ+1)")
            PrintLine(1, ":C: SAVE_Q=NVAL")
            PrintLine(1, ":C: P_SEQ=NVAL")
        End If


    End If

    FileClose(1)
    ''''''''''''''''''''''''''''''''''''


    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' LOOK FOR USER SETTING IN THE SOURCE FILE, OF P_SEQ_NUMBER NOT FOUND MUST ADD
    ' TO THE LIB FILE, IF EXISTS, LEAVE IT ALONE AND RECREATE THE LIB FILE WITH
    ' NO CHANGES SINCE TEMPLATE COMMAND LINES ARE ALREADY INCLUDED IN LIB FILE.

    If newstring = "No" Then
        f = ""
        FileOpen(1, l, OpenMode.Input)

        Do While EOF(1) = False
            s = LineInput(1)
            f = f & s & vbCrLf
            ' The call is inserted after the section line and the three lines that follow it. At
            ' least three lines must follow the section line.
            If s = ":SECTION=CALC_START_OPERATION" Then
                s = LineInput(1)
                f = f & s & vbCrLf
                s = LineInput(1)
                f = f & s & vbCrLf
                s = LineInput(1)
                f = f & s & vbCrLf
                f = f & ":C: CALL(CALC_POST_PROGRAM_STOP)" & vbCrLf
            End If
            If EOF(1) Then Exit Do
        Loop
        FileClose(1)
        '''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''''
        '''  LIB FILE IS NOW CORRECT    ''
        FileOpen(1, l, OpenMode.Output)
        PrintLine(1, f)

        If optSeq(4).Checked = True Or optSeq(5).Checked = True Or optSeq(6).Checked = True And exist_p_seq = 0 Then
            PrintLine(1, "*-----------------------------------")
            PrintLine(1, "*")
            PrintLine(1, ":SECTION=CALC_REG_P_SEQ(NVAL)")
            PrintLine(1, "*")
            PrintLine(1, "*   P Sequence register")
            PrintLine(1, "*")
            PrintLine(1, ":C: SETON()")
            PrintLine(1, ":C: NVAL=(P_SEQ+1)")
            PrintLine(1, ":C: SAVE_P=NVAL")
            PrintLine(1, "*-----------------------------------")
            PrintLine(1, "*")
            PrintLine(1, ":SECTION=CALC_REG_Q_SEQ(NVAL)")
            PrintLine(1, "*")
            PrintLine(1, "*   Q Sequence register")
            PrintLine(1, "*")
            PrintLine(1, ":C: SETON()")
            PrintLine(1, ":C: NVAL=(P_SEQ+1)")
            PrintLine(1, ":C: SAVE_Q=NVAL")
            PrintLine(1, ":C: P_SEQ=NVAL")
        End If
        FileClose(1)
    End If


    ' The form now points at the new library by its full path and resets the general library name.
    txtLibrary.Text = l5
    txtGeneralLibrary.Text = "LATHE.LIB"
    ' The multi-turret library field is shown only for the 4, 6 and 8 axis options.
    If opt2Axis.Checked = False Then
        lblMultiTurretLib.Visible = True
        txtMultiTurretLib.Visible = True
        txtMultiTurretLib.Text = "LATHE_MULTI_TURRET.LIB"
    Else
        lblMultiTurretLib.Visible = False
        txtMultiTurretLib.Visible = False
        txtMultiTurretLib.Text = ""
    End If
    s = ""

    Me.Cursor = System.Windows.Forms.Cursors.Default
    Exit Sub

SaveDone:
    Exit Sub

Err_Header:
    ' The save ends after the message, so no file is rewritten with empty or partial content.
    MsgBox(Msg1, MsgBoxStyle.Exclamation, Msg11)
    FileClose(1)
    Me.Cursor = System.Windows.Forms.Cursors.Default



End Sub
Public Sub CutFile()
Dim i As Integer
If c.SelectedText = "" Then Exit Sub
' The text is snapshotted before the edit into the first free of 21 undo slots. When all slots are
' full, no snapshot is kept.
For i = 0 To 20
If Undolist(i) = "" Then
Undolist(i) = c.Text
Exit For
End If
Next
My.Computer.Clipboard.Clear()
My.Computer.Clipboard.SetText(c.SelectedText)
c.SelectedText = ""
' The edited text is stored back into the current section so a later save writes it.
SectionNumber(SectionCount) = c.Text

End Sub
Public Sub PasteFile()
Dim i As Integer
For i = 0 To 20
If Undolist(i) = "" Then
Undolist(i) = c.Text
Exit For
End If
Next
' The pasted text replaces the current selection, or is inserted at the caret when nothing is
' selected.
c.SelectedText = My.Computer.Clipboard.GetText()
SectionNumber(SectionCount) = c.Text
End Sub
End Class
