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
        Dim CurrentLoop As Integer
        LatheSections = ""
        LatheSections = LatheSections & "*----------------------------------------------------------" & vbCrLf
        LatheSections = LatheSections & "*  Define Lathe Template Sections" & vbCrLf
        LatheSections = LatheSections & "*----------------------------------------------------------" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     S T A R T   O F   P R O G R A M   L A T H E   S E C T I O N S" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If TurnStartProgramSectionActual(CurrentLoop) = "" Then Exit Do
            If TurnStartProgramSectionNumber(CurrentLoop) = "" Or VB.Left(TurnStartProgramSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(TurnStartProgramSectionNumber(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & TurnStartProgramSectionName(CurrentLoop) & TurnStartProgramSectionNumber(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     L A T H E   T O O L   C H A N G E   S E C T I O N S" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If TurnToolChangeSectionActual(CurrentLoop) = "" Then Exit Do
            If TurnToolChangeSectionNumber(CurrentLoop) = "" Or VB.Left(TurnToolChangeSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(TurnToolChangeSectionNumber(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & TurnToolChangeSectionName(CurrentLoop) & TurnToolChangeSectionNumber(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     R A P I D   M O V E   L A T H E   S E C T I O N S" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If TurnRapidMoveSectionActual(CurrentLoop) = "" Then Exit Do
            If TurnRapidMoveSectionNumber(CurrentLoop) = "" Or VB.Left(TurnRapidMoveSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(TurnRapidMoveSectionNumber(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & TurnRapidMoveSectionName(CurrentLoop) & TurnRapidMoveSectionNumber(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     F E E D   M O V E   L A T H E   S E C T I O N S" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If TurnFeedMoveSectionActual(CurrentLoop) = "" Then Exit Do
            If TurnFeedMoveSectionNumber(CurrentLoop) = "" Or VB.Left(TurnFeedMoveSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(TurnFeedMoveSectionNumber(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & TurnFeedMoveSectionName(CurrentLoop) & TurnFeedMoveSectionNumber(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     C A N N E D   C Y C L E   L A T H E   S E C T I O N S" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If TurnCannedCycleSectionActual(CurrentLoop) = "" Then Exit Do
            If TurnCannedCycleSectionNumber(CurrentLoop) = "" Or VB.Left(TurnCannedCycleSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(TurnCannedCycleSectionNumber(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & TurnCannedCycleSectionName(CurrentLoop) & TurnCannedCycleSectionNumber(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     S Y S T E M   C Y C L E   L A T H E   S E C T I O N S" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If TurnSystemCycleSectionActual(CurrentLoop) = "" Then Exit Do
            If TurnSystemCycleSectionNumber(CurrentLoop) = "" Or VB.Left(TurnSystemCycleSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(TurnSystemCycleSectionNumber(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & TurnSystemCycleSectionName(CurrentLoop) & TurnSystemCycleSectionNumber(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        LatheSections = LatheSections & "*     M I S C   L A T H E   S E C T I O N S" & vbCrLf
        LatheSections = LatheSections & "*****************************************************************************" & vbCrLf
        CurrentLoop = 1
        Do
            If TurnMiscSectionActual(CurrentLoop) = "" Then Exit Do
            If TurnMiscSectionNumber(CurrentLoop) = "" Or VB.Left(TurnMiscSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(TurnMiscSectionNumber(CurrentLoop), 2) = vbCrLf Then
            Else
                LatheSections = LatheSections & TurnMiscSectionName(CurrentLoop) & TurnMiscSectionNumber(CurrentLoop)
            End If
            CurrentLoop = CurrentLoop + 1
        Loop Until CurrentLoop > 50
        LatheSections = LatheSections & "*" & vbCrLf
    End Sub
End Class
