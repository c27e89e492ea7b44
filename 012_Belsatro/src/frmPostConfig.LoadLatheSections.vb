Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The turn mirror of LoadMillSections: rebuilds LatheSections from the seven turn section
    ''' groups, in the order start of program, tool change, rapid moves, feed moves, canned
    ''' cycles, system cycles, then misc. Each list ends at its first empty Actual entry, and
    ''' an entry whose Number is empty, "None" or a bare line break is left out.
    ''' </summary>
    Sub LoadLatheSections()
        LatheSections = ""
        LatheSections = LatheSections & "*----------------------------------------------------------" & vbCrLf
        LatheSections = LatheSections & "*  Define Lathe Template Sections" & vbCrLf
        LatheSections = LatheSections & "*----------------------------------------------------------" & vbCrLf
        AddLatheSections("S T A R T   O F   P R O G R A M   L A T H E   S E C T I O N S", TurnStartProgramSectionActual, TurnStartProgramSectionName, TurnStartProgramSectionNumber)
        AddLatheSections("L A T H E   T O O L   C H A N G E   S E C T I O N S", TurnToolChangeSectionActual, TurnToolChangeSectionName, TurnToolChangeSectionNumber)
        AddLatheSections("R A P I D   M O V E   L A T H E   S E C T I O N S", TurnRapidMoveSectionActual, TurnRapidMoveSectionName, TurnRapidMoveSectionNumber)
        AddLatheSections("F E E D   M O V E   L A T H E   S E C T I O N S", TurnFeedMoveSectionActual, TurnFeedMoveSectionName, TurnFeedMoveSectionNumber)
        AddLatheSections("C A N N E D   C Y C L E   L A T H E   S E C T I O N S", TurnCannedCycleSectionActual, TurnCannedCycleSectionName, TurnCannedCycleSectionNumber)
        AddLatheSections("S Y S T E M   C Y C L E   L A T H E   S E C T I O N S", TurnSystemCycleSectionActual, TurnSystemCycleSectionName, TurnSystemCycleSectionNumber)
        AddLatheSections("M I S C   L A T H E   S E C T I O N S", TurnMiscSectionActual, TurnMiscSectionName, TurnMiscSectionNumber)
    End Sub

    ''' <summary>
    ''' Adds one turn section group under its banner: each entry's Name and Number, up to the first
    ''' empty Actual entry (at most 50), then a closing "*" line.
    ''' </summary>
    Private Sub AddLatheSections(ByVal Title As String, ByVal Actual() As String, ByVal SectionName() As String, ByVal Number() As String)
        Dim CurrentLoop As Integer
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     " & Title & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If Actual(CurrentLoop) = "" Then Exit Do
            If Number(CurrentLoop) = "" Or VB.Left(Number(CurrentLoop), 4) = "None" Or VB.Left(Number(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & SectionName(CurrentLoop) & Number(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
    End Sub
End Class
