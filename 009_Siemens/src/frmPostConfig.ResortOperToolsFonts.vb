Partial Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch fills SavedQuestions in the same count InsOper fills for that type: 15 Standard,
    ''' 16 Profile, 16 Drill, 17 Rough, 15 Bar. When a question is added or moved, change both
    ''' routines together. There is no Tail branch, so Tail keeps earlier values.
    ''' </summary>
    Sub Resort()
        'The order the questions are asked have been Rearranged and lots of new ones added.
        'This function helps to match up the Default Config file with the new order
        'and new questions.

        'Standard Operations
        If OperType = "Standard" Then 'These are loaded in the order that they appear on the screen. To maintain compatibility set here.
            ' Standard, like Drill, never reads Svar(3) or Svar(9). Only Profile and Rough read
            ' Svar(3), and only Rough and Bar read Svar(9).
            SavedQuestions(1) = Svar(7)
            SavedQuestions(2) = Svar(1)
            SavedQuestions(3) = Svar(2)
            SavedQuestions(4) = Svar(4)
            SavedQuestions(5) = Svar(5)
            SavedQuestions(6) = Svar(6)
            ' Zero fills slots that have no saved answer to map, so they start at 0 rather than at
            ' a stale value.
            SavedQuestions(7) = 0
            SavedQuestions(8) = 0
            SavedQuestions(9) = Svar(8)
            SavedQuestions(10) = Svar(10)
            SavedQuestions(11) = Svar(11)
            SavedQuestions(12) = Svar(12)
            SavedQuestions(13) = Svar(13)
            SavedQuestions(14) = 0
            SavedQuestions(15) = 0
        End If
        'Profile Operations
        If OperType = "Profile" Then 'These are loaded in the order that they appear on the screen. To maintain compatibility set here.
            SavedQuestions(1) = Svar(7)
            SavedQuestions(2) = Svar(3)
            SavedQuestions(3) = Svar(1)
            SavedQuestions(4) = Svar(2)
            SavedQuestions(5) = Svar(4)
            SavedQuestions(6) = Svar(5)
            SavedQuestions(7) = Svar(6)
            SavedQuestions(8) = 0
            SavedQuestions(9) = 0
            SavedQuestions(10) = Svar(8)
            SavedQuestions(11) = Svar(10)
            SavedQuestions(12) = Svar(11)
            SavedQuestions(13) = Svar(12)
            SavedQuestions(14) = Svar(13)
            SavedQuestions(15) = 0
            SavedQuestions(16) = 0
        End If
        If OperType = "Drill" Then 'These are loaded in the order that they appear on the screen. To maintain compatibility set here.
            ' Drill keeps Standard's order but adds a third zero at slot 9, which shifts Svar(8)
            ' to Svar(13) one slot later.
            SavedQuestions(1) = Svar(7)
            SavedQuestions(2) = Svar(1)
            SavedQuestions(3) = Svar(2)
            SavedQuestions(4) = Svar(4)
            SavedQuestions(5) = Svar(5)
            SavedQuestions(6) = Svar(6)
            SavedQuestions(7) = 0
            SavedQuestions(8) = 0
            SavedQuestions(9) = 0
            SavedQuestions(10) = Svar(8)
            SavedQuestions(11) = Svar(10)
            SavedQuestions(12) = Svar(11)
            SavedQuestions(13) = Svar(12)
            SavedQuestions(14) = Svar(13)
            SavedQuestions(15) = 0
            SavedQuestions(16) = 0
        End If
        'Rough Operations
        If OperType = "Rough" Then 'These are loaded in the order that they appear on the screen. To maintain compatibility set here.
            ' Rough puts both Svar(3) and Svar(9) ahead of Svar(1), so every later answer sits two
            ' slots after its Standard position.
            SavedQuestions(1) = Svar(7)
            SavedQuestions(2) = Svar(3)
            SavedQuestions(3) = Svar(9)
            SavedQuestions(4) = Svar(1)
            SavedQuestions(5) = Svar(2)
            SavedQuestions(6) = Svar(4)
            SavedQuestions(7) = Svar(5)
            SavedQuestions(8) = Svar(6)
            SavedQuestions(9) = 0
            SavedQuestions(10) = 0
            SavedQuestions(11) = Svar(8)
            SavedQuestions(12) = Svar(10)
            SavedQuestions(13) = Svar(11)
            SavedQuestions(14) = Svar(12)
            SavedQuestions(15) = Svar(13)
            SavedQuestions(16) = 0
            SavedQuestions(17) = 0
        End If
        'Bar Feed Operations
        If OperType = "Bar" Then 'These are loaded in the order that they appear on the screen. To maintain compatibility set here.
            ' Bar copies Svar(1) to Svar(9) straight across with no reordering. Slots 10 to 15 are
            ' zero.
            SavedQuestions(1) = Svar(1)
            SavedQuestions(2) = Svar(2)
            SavedQuestions(3) = Svar(3)
            SavedQuestions(4) = Svar(4)
            SavedQuestions(5) = Svar(5)
            SavedQuestions(6) = Svar(6)
            SavedQuestions(7) = Svar(7)
            SavedQuestions(8) = Svar(8)
            SavedQuestions(9) = Svar(9)
            SavedQuestions(10) = 0
            SavedQuestions(11) = 0
            SavedQuestions(12) = 0
            SavedQuestions(13) = 0
            SavedQuestions(14) = 0
            SavedQuestions(15) = 0
        End If
    End Sub

    ''' <summary>
    ''' Only the slots listed for the current OperType are written. Higher slots keep whatever an
    ''' earlier call left, for example slots 16 and 17 after a Rough call followed by Standard.
    ''' </summary>
    Sub InsertOper()
        'This routine takes the input list from the frmPostProfile.frm and
        'Creates a string that is used to "display" the information when
        'the operation is created. The string basically just turns on
        'appropriate variables so that they are displayed.

        'Standard Operations Displayed Variables (Does not display Path!)
        If OperType = "Standard" Then
            InsOper(1) = ":OPERLIST=tool tip center"
            InsOper(2) = ":OPERLIST=abs inc"
            InsOper(3) = ":OPERLIST=coolant"
            InsOper(4) = ":OPERLIST=spindle range"
            InsOper(5) = ":OPERLIST=direct rpm"
            InsOper(6) = ":OPERLIST=tool offset"
            InsOper(7) = ":OPERLIST=turret rotation"
            InsOper(8) = ":OPERLIST=chuck pressure"
            InsOper(9) = ":OPERLIST=parts catcher"
            InsOper(10) = ":OPERLIST=tool sync number"
            InsOper(11) = ":OPERLIST=end sync number"
            InsOper(12) = ":OPERLIST=z tool change"
            InsOper(13) = ":OPERLIST=x tool change"
            InsOper(14) = ":OPERLIST=z gauge length"
            InsOper(15) = ":OPERLIST=x gauge length"
        End If
        'Drill Operations Displayed Variables (Does not display Path!)
        If OperType = "Drill" Then
            InsOper(1) = ":OPERLIST=tool tip center"
            InsOper(2) = ":OPERLIST=abs inc"
            InsOper(3) = ":OPERLIST=coolant"
            InsOper(4) = ":OPERLIST=spindle range"
            InsOper(5) = ":OPERLIST=direct rpm"
            InsOper(6) = ":OPERLIST=tool offset"
            InsOper(7) = ":OPERLIST=turret rotation"
            InsOper(8) = ":OPERLIST=chuck pressure"
            ' Tapping cycle appears only for Drill. That is why Drill has 16 entries against
            ' Standard's 15.
            InsOper(9) = ":OPERLIST=tapping cycle"
            InsOper(10) = ":OPERLIST=parts catcher"
            InsOper(11) = ":OPERLIST=tool sync number"
            InsOper(12) = ":OPERLIST=end sync number"
            InsOper(13) = ":OPERLIST=z tool change"
            InsOper(14) = ":OPERLIST=x tool change"
            InsOper(15) = ":OPERLIST=z gauge length"
            InsOper(16) = ":OPERLIST=x gauge length"
        End If
        'Profile Operations Displayed Variables (Does not display Path!)
        If OperType = "Profile" Then
            InsOper(1) = ":OPERLIST=tool tip center"
            InsOper(2) = ":OPERLIST=machine compensation"
            InsOper(3) = ":OPERLIST=abs inc"
            InsOper(4) = ":OPERLIST=coolant"
            InsOper(5) = ":OPERLIST=spindle range"
            InsOper(6) = ":OPERLIST=direct rpm"
            InsOper(7) = ":OPERLIST=tool offset"
            InsOper(8) = ":OPERLIST=turret rotation"
            InsOper(9) = ":OPERLIST=chuck pressure"
            InsOper(10) = ":OPERLIST=parts catcher"
            InsOper(11) = ":OPERLIST=tool sync number"
            InsOper(12) = ":OPERLIST=end sync number"
            InsOper(13) = ":OPERLIST=z tool change"
            InsOper(14) = ":OPERLIST=x tool change"
            InsOper(15) = ":OPERLIST=z gauge length"
            InsOper(16) = ":OPERLIST=x gauge length"
        End If
        'Rough Operations Displayed Variables (Does not display Path!)
        If OperType = "Rough" Then
            InsOper(1) = ":OPERLIST=tool tip center"
            InsOper(2) = ":OPERLIST=machine compensation"
            InsOper(3) = ":OPERLIST=machine path type"
            InsOper(4) = ":OPERLIST=abs inc"
            InsOper(5) = ":OPERLIST=coolant"
            InsOper(6) = ":OPERLIST=spindle range"
            InsOper(7) = ":OPERLIST=direct rpm"
            InsOper(8) = ":OPERLIST=tool offset"
            InsOper(9) = ":OPERLIST=turret rotation"
            InsOper(10) = ":OPERLIST=chuck pressure"
            InsOper(11) = ":OPERLIST=parts catcher"
            InsOper(12) = ":OPERLIST=tool sync number"
            InsOper(13) = ":OPERLIST=end sync number"
            InsOper(14) = ":OPERLIST=z tool change"
            InsOper(15) = ":OPERLIST=x tool change"
            InsOper(16) = ":OPERLIST=z gauge length"
            InsOper(17) = ":OPERLIST=x gauge length"
        End If
        'Bar Operations Displayed Variables (Does not display Path!)
        If OperType = "Bar" Then
            InsOper(1) = ":OPERLIST=bar x rapid"
            InsOper(2) = ":OPERLIST=bar x depth"
            InsOper(3) = ":OPERLIST=bar z rapid"
            InsOper(4) = ":OPERLIST=bar z depth"
            InsOper(5) = ":OPERLIST=bar z pullout"
            InsOper(6) = ":OPERLIST=bar feed"
            InsOper(7) = ":OPERLIST=bar tool"
            InsOper(8) = ":OPERLIST=bar dwell"
            InsOper(9) = ":OPERLIST=bar type"
            InsOper(10) = ":OPERLIST=turret rotation"
            InsOper(11) = ":OPERLIST=chuck pressure"
            InsOper(12) = ":OPERLIST=z tool change"
            InsOper(13) = ":OPERLIST=x tool change"
            InsOper(14) = ":OPERLIST=z gauge length"
            InsOper(15) = ":OPERLIST=x gauge length"
        End If
        'Tail Operations Displayed Variables (Does not display Path!)
        If OperType = "Tail" Then
            ' Tail writes only slot 1.
            InsOper(1) = ":OPERLIST=tail stock"
        End If
    End Sub

    Sub ConfigureTools()
        'This routine create the ToolFile information.
        'You could add other tools if you wanted to by adding another
        'If statement. Make sure to follow the format and change the
        'ToolType at the end (lines can't go past 100 Characters) to
        'Something appropriate.
        Dim PieceLocate As String
        ' Ends with a backslash so the file name can be joined directly. The fixed text of an
        ' INCLUDE line is 40 characters (9 for ":INCLUDE=", 20 for the folder part, 11 for
        ' LATH4AX.T32), so the install path length decides the rest of the line length.
        PieceLocate = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\"
        ' Assigned, not appended, so each call rebuilds ToolFile from the separator line.
        ToolFile = "*-----------------------------------" & vbCrLf

        ' An unchecked box selects the LATH4AX 4-axis files.
        If opt2Axis.Checked Then
            ' The combo text must be exactly "32" or "99". Any other text leaves ToolFile with
            ' only the separator line.
            If cboLatheTools.Text = "32" Then ToolFile = ToolFile & ":INCLUDE=" & PieceLocate & "LATHE.T32" & vbCrLf
            If cboLatheTools.Text = "99" Then ToolFile = ToolFile & ":INCLUDE=" & PieceLocate & "LATHE.T99" & vbCrLf
        Else
            If cboLatheTools.Text = "32" Then ToolFile = ToolFile & ":INCLUDE=" & PieceLocate & "LATH4AX.T32" & vbCrLf
            If cboLatheTools.Text = "99" Then ToolFile = ToolFile & ":INCLUDE=" & PieceLocate & "LATH4AX.T99" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Each setting string carries its value from character 22 on. A value that matches none of the
    ''' listed choices leaves the saved setting as it was, except that a colour defaults to 0.
    ''' </summary>
    Sub LoadFonts()
        Dim i As Integer
        Dim LenStr As Short
        Dim Setting As String
        Dim BackRed As String
        Dim ForeRed As String

        'Deternines settings from ini files.

        'Font Size
        LenStr = Len(SFontSize)
        ' Mid from 22 with the full length returns the rest of the string. A string of 21
        ' characters or fewer yields "".
        Setting = Mid(SFontSize, 22, LenStr)
        ' Only exact text matches. "08" or "12 " with a trailing space is ignored, as is any size
        ' not in this list, such as 13.
        If Setting = "8" Then SaveFontSize = 8
        If Setting = "9" Then SaveFontSize = 9
        If Setting = "10" Then SaveFontSize = 10
        If Setting = "11" Then SaveFontSize = 11
        If Setting = "12" Then SaveFontSize = 12
        If Setting = "14" Then SaveFontSize = 14
        If Setting = "16" Then SaveFontSize = 16
        If Setting = "18" Then SaveFontSize = 18
        If Setting = "20" Then SaveFontSize = 20
        If Setting = "22" Then SaveFontSize = 22
        If Setting = "24" Then SaveFontSize = 24
        If Setting = "26" Then SaveFontSize = 26
        If Setting = "28" Then SaveFontSize = 28
        If Setting = "36" Then SaveFontSize = 36
        If Setting = "48" Then SaveFontSize = 48
        If Setting = "72" Then SaveFontSize = 72

        'Bold & Italic
        LenStr = Len(SFontStyle)
        Setting = Mid(SFontStyle, 22, LenStr)
        ' Only 0 to 3 are accepted.
        If Setting = "0" Then SaveFontStyle = 0
        If Setting = "1" Then SaveFontStyle = 1
        If Setting = "2" Then SaveFontStyle = 2
        If Setting = "3" Then SaveFontStyle = 3

        'Font Type
        LenStr = Len(SFont)
        Setting = Mid(SFont, 22, LenStr)
        ' Copied as-is, with no check that the font exists.
        SaveFont = Setting

        'Background & Foreground Color
        LenStr = Len(SBack)
        Dim ColorIndex As Integer
        BackRed = Mid(SBack, 22, LenStr)
        LenStr = Len(SFore)
        ForeRed = Mid(SFore, 22, LenStr)
        ' Both colours go through the same 0 to 15 check. Pass 1 writes the background and pass 2
        ' the foreground.
        For i = 1 To 2 'Back then Fore
            If i = 1 Then Setting = BackRed
            If i = 2 Then Setting = ForeRed
            ColorIndex = 0
            If Setting = "0" Then ColorIndex = 0
            If Setting = "1" Then ColorIndex = 1
            If Setting = "2" Then ColorIndex = 2
            If Setting = "3" Then ColorIndex = 3
            If Setting = "4" Then ColorIndex = 4
            If Setting = "5" Then ColorIndex = 5
            If Setting = "6" Then ColorIndex = 6
            If Setting = "7" Then ColorIndex = 7
            If Setting = "8" Then ColorIndex = 8
            If Setting = "9" Then ColorIndex = 9
            If Setting = "10" Then ColorIndex = 10
            If Setting = "11" Then ColorIndex = 11
            If Setting = "12" Then ColorIndex = 12
            If Setting = "13" Then ColorIndex = 13
            If Setting = "14" Then ColorIndex = 14
            If Setting = "15" Then ColorIndex = 15
            If i = 1 Then SaveBackColor = ColorIndex
            If i = 2 Then SaveForeColor = ColorIndex
        Next i
    End Sub
End Class
