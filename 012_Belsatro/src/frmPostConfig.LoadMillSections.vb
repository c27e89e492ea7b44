Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Only compared with 0 here. At 0, probe entries without code still write their no-code name.
	''' </summary>
	Public ProbeLoaded As Integer
	'-------------------------------------------------------------------------
	'  Declare local template variables
	'-------------------------------------------------------------------------

	Dim Spot As String
	Dim Bore As String
	Dim Ream As String


#Region "Mill Sub Groups "
   '------------------------------------------------------------
   'Begin Mill SubGroup Section
   Sub LoadMillSections()
    ' MillSection is reset first so each call rebuilds the whole text, and a second call does not
    ' append another copy. Sections always come out in this order: tool change, rapid moves, feed
    ' moves, canned rapid moves, canned cycles, general, sub spindle, then probe.
    MillSection = ""
    ' The banner lines go in before any list is read, so the text always opens with them, even
    ' when every array is empty. Each literal ends with vbCrLf so that the next append starts on a
    ' new line.
    MillSection = MillSection & "*----------------------------------------------------------" & vbCrLf
    MillSection = MillSection & "*  Define Mill Template Sections" & vbCrLf
    MillSection = MillSection & "*----------------------------------------------------------" & vbCrLf
    MillSection = MillSection & "*****************************************************************************" & vbCrLf
    MillSection = MillSection & "*     M I L L   T O O L   C H A N G E   S E C T I O N S" & vbCrLf
    MillSection = MillSection & "*****************************************************************************" & vbCrLf
    ' One counter serves every list below. Each list sets it back to its own start index before
    ' its Do, so a value left over from the list before never carries into the next one.
    Dim CurrentLoop As Integer
    CurrentLoop = 1
    ' Do with Loop Until tests the bound only at the bottom, so the body runs at least once and
    ' index 1 is always read. Example: with entries 1 to 3 filled and entry 4 empty, entries 1, 2
    ' and 3 are handled and the loop leaves at 4. Entry 5 is never read, even if it holds text.
    Do
      ' The list ends at the first empty Actual entry. Unset entries are Nothing, which VB string
      ' = treats as equal to "", so they end the list too. With no empty entry the loop runs to
      ' index 200, so the array must reach that bound or hold an empty entry before it.
      If MillToolChangeSectionActual(CurrentLoop) = "" Then Exit Do
      ' An entry is left out, without ending the list, when its Number text is empty, begins with
      ' "None" or begins with a line break. Entries after it are still checked.
      If MillToolChangeSectionNumber(CurrentLoop) = "" Or VB.Left(MillToolChangeSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillToolChangeSectionNumber(CurrentLoop), 2) = vbCrLf Then
      Else
        ' Name and Number are joined with no separator, so any line break between them comes from
        ' the stored text.
        MillSection = MillSection & MillToolChangeSectionName(CurrentLoop) & MillToolChangeSectionNumber(CurrentLoop)
      End If
      ' The step comes after the entry is handled, so the bound test sees the next index. After
      ' entry 200 the counter becomes 201, 201 > 200 holds, and the loop ends with 200 as the last
      ' index read.
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 200
    ' This lone "*" line closes the tool change list. It is written however many of its entries
    ' were printed, including none.
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & "*****************************************************************************" & vbCrLf
    MillSection = MillSection & "*  R A P I D   Z/X   M O V E   D O W N   M I L L   S E C T I O N S" & vbCrLf
    MillSection = MillSection & "*****************************************************************************" & vbCrLf
    ' This first subheading is written before the loop rather than at index 1, so it appears even
    ' when rapid entry 1 is empty and the list ends at once.
    MillSection = MillSection & "*----------------------------------------" & vbCrLf
    MillSection = MillSection & "*    Standard Rapid Move Down" & vbCrLf
    MillSection = MillSection & "*----------------------------------------" & vbCrLf
    ' The counter also picks the headings here: each If below matches one fixed index, so at most
    ' one of them can hold on a pass.
    CurrentLoop = 1
    Do
      ' Rapid move entries sit in blocks: 1-8 standard down, 9-16 first down, 17-24 standard up,
      ' 25-32 last up, then blocks of 7 from 33.
      If CurrentLoop = 9 Then
        ' A heading at a later index is reached only when every Actual entry before it is filled.
        ' Example: if rapid entry 5 is empty, the loop leaves at 5, and the headings at 9, 17, 25
        ' and 33 never appear, nor does any separator.
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*    First Rapid Move Down" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' At 17 the up-move banner and its Standard Rapid Move Up subheading are written together,
      ' so the banner never appears without its first subgroup heading.
      If CurrentLoop = 17 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
        MillSection = MillSection & "*  R A P I D   Z/X   M O V E   U P   M I L L   S E C T I O N S" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*    Standard Rapid Move Up" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 25 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*    Last Rapid Move Up" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Index 33 opens the third banner and its first subgroup together. Entries 33 to 39 sit
      ' under Standard Rapid Move until the separator at 40.
      If CurrentLoop = 33 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
        MillSection = MillSection & "*  R A P I D   M O V E   M I L L   S E C T I O N S" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*    Standard Rapid Move" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' From 40 to 132 a separator line opens each block of 7 entries, for example 40, 47, 54 up
      ' to 82, then 90, 97 up to 132.
      If CurrentLoop = 40 Then
        ' Every separator from here to 132 is the same pair of lines, a bare "*" line and then a
        ' slash rule, and adds no title. Only the headings at 83 and 133 break this run of blocks.
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 47 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 54 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 61 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 68 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 75 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 82 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      ' Index 82 already gets a separator, so entry 82 sits alone between that separator and this
      ' heading. Index 133 does the same after the separator at 132.
      If CurrentLoop = 83 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*    Rapid Move From Tool Change" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Entries 83 to 89 form the first block under Rapid Move From Tool Change, so this separator
      ' at 90 opens that group's second block of 7.
      If CurrentLoop = 90 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 97 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 104 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 111 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 118 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 125 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      If CurrentLoop = 132 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*///////////////////////////////////////////////////////////////////////////////" & vbCrLf
      End If
      ' No heading or separator follows 133, so every entry from 134 up to 200 stays under Rapid
      ' Move To Tool Change.
      If CurrentLoop = 133 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*    Rapid Move To Tool Change" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Headings above are written before this end check, so a heading whose index holds the first
      ' empty entry still appears with nothing under it. Each heading is tied to a fixed index, so
      ' entries must stay in their slots; moving one puts it under the wrong heading.
      If MillRapidMoveSectionActual(CurrentLoop) = "" Then Exit Do
      ' Or does not short-circuit, so all three tests run on every pass. Left returns the whole
      ' string when it is shorter than the count, so a Number of "Non" is printed while "None1" is
      ' skipped. The vbCrLf test needs both characters, so a Number that starts with a lone line
      ' feed is still printed.
      If MillRapidMoveSectionNumber(CurrentLoop) = "" Or VB.Left(MillRapidMoveSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillRapidMoveSectionNumber(CurrentLoop), 2) = vbCrLf Then
      Else
        ' No line break is added after the pair, so the Number text must end with its own vbCrLf.
        ' Otherwise the next heading's "*" would land on the same line as its last character.
        MillSection = MillSection & MillRapidMoveSectionName(CurrentLoop) & MillRapidMoveSectionNumber(CurrentLoop)
      End If
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 200
    ' Feed entries: 1-7 feed Z, 8-15 line, 16-22 leadin, 23-29 leadout, 30 onward arc.
    CurrentLoop = 1
    Do
      ' The feed banner sits inside the loop at index 1. The first pass always writes it before
      ' the end test, so this banner appears even when the feed list is empty.
      If CurrentLoop = 1 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
        MillSection = MillSection & "*  F E E D   Z   M O V E   M I L L   S E C T I O N S" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
      End If
      ' Line moves get a full banner at 8, while leadin and leadout below get only a dashed
      ' subheading. Entries 16 to 29 therefore print as subgroups inside the line move banner.
      If CurrentLoop = 8 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
        MillSection = MillSection & "*  L I N E   M O V E   M I L L   S E C T I O N S" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
      End If
      If CurrentLoop = 16 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Line Leadin Move" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 23 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Line Leadout Move" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Arc moves start at 30 and have no later heading, so entries 30 to 200 all print under the
      ' arc banner.
      If CurrentLoop = 30 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
        MillSection = MillSection & "*  A R C   M O V E   M I L L   S E C T I O N S" & vbCrLf
        MillSection = MillSection & "*****************************************************************************" & vbCrLf
      End If

      ' This list also ends at the first empty Actual entry. Example: a gap at index 3 hides
      ' entries 4 onward, along with the line, leadin, leadout and arc headings.
      If MillFeedMoveSectionActual(CurrentLoop) = "" Then Exit Do
      If MillFeedMoveSectionNumber(CurrentLoop) = "" Or VB.Left(MillFeedMoveSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillFeedMoveSectionNumber(CurrentLoop), 2) = vbCrLf Then
      Else
        MillSection = MillSection & MillFeedMoveSectionName(CurrentLoop) & MillFeedMoveSectionNumber(CurrentLoop)
      End If
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 200
    ' The canned rapid banner is written outside the loop, so it appears even if the drill list
    ' below has no entries.
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    MillSection = MillSection & "*  C A N N E D   D R I L L I N G   R A P I D   M O V E S" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    ' This loop starts at index 2 and opens with the Rapid OD Fixed heading. Blocks of 7 follow,
    ' with a new heading at 9, 16, 23, 30, 37, 44, 51, 58 and 65.
    CurrentLoop = 2
    ' The first pass has CurrentLoop = 2, so the end test reads entry 2 first. If that entry is
    ' empty, the list stops at once, leaving only the Rapid OD Fixed heading.
    Do
      If CurrentLoop = 1 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Rapid To TC Baxis" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 2 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Rapid OD Fixed" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 9 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Rapid OD Free" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Example of the block layout: drill rapid entry 20 falls in 16 to 22, so it prints under
      ' Rapid Face Fixed.
      If CurrentLoop = 16 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Rapid Face Fixed" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 23 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Rapid Face Free" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 30 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Rapid Baxis" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Index 37 writes two headings at once: the title for drill positions from tool change, then
      ' its first subgroup.
      If CurrentLoop = 37 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Drill Position From Tool Change Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Drill OD Fixed" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' The drill position groups repeat the rapid order 35 indices later: OD Fixed, OD Free, Face
      ' Fixed, Face Free and Baxis start at 37, 44, 51, 58 and 65, against 2, 9, 16, 23 and 30.
      If CurrentLoop = 44 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Drill OD Free" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 51 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Drill Face Fixed" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 58 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Drill Face Free" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Drill Baxis at 65 is the last heading, so entries 65 through 200 all fall under it.
      If CurrentLoop = 65 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Drill Baxis" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If MillRapidDrillSectionActual(CurrentLoop) = "" Then Exit Do
      If MillRapidDrillSectionNumber(CurrentLoop) = "" Or VB.Left(MillRapidDrillSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillRapidDrillSectionNumber(CurrentLoop), 2) = vbCrLf Then
      Else
        MillSection = MillSection & MillRapidDrillSectionName(CurrentLoop) & MillRapidDrillSectionNumber(CurrentLoop)
      End If
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 200
    ' The canned cycle banner follows the drill rapid list whether that list printed anything or
    ' not.
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    MillSection = MillSection & "*  C A N N E D    D R I L L I N G   C Y C L E S" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    ' Canned cycle entries come in blocks of 5, with one heading per block from 1 to 71. Index 71
    ' onward sits under Gun Drilling.
    CurrentLoop = 1
    Do
      ' Drilling Sections is written on the first pass before the end test, so it appears even
      ' when canned cycle entry 1 is empty.
      If CurrentLoop = 1 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Drilling Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 6 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Spot Drilling Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 11 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Pecking Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 16 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  High Speed Pecking Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 21 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Tapping Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Example of the block rule: entry 28 lies in 26 to 30 and prints under Reaming Sections,
      ' while entry 31 starts Boring.
      If CurrentLoop = 26 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Reaming Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 31 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Boring Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 36 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Back Boring Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 41 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Bore Dwell Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 46 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Ream Dwell Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 51 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Reverse Tapping Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 56 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Fine Boring Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 61 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Continue Drilling Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If CurrentLoop = 66 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  End Drilling Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Gun Drilling is the last heading, so every entry from 71 up to 200 prints under it.
      If CurrentLoop = 71 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Gun Drilling Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' Example: if entry 12 is empty, the Pecking heading at 11 and entry 11 are written, and
      ' then the loop leaves at 12. High Speed Pecking and every later cycle heading are then
      ' missing from the text.
      If MillCannedCycleSectionActual(CurrentLoop) = "" Then Exit Do
      If MillCannedCycleSectionNumber(CurrentLoop) = "" Or VB.Left(MillCannedCycleSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillCannedCycleSectionNumber(CurrentLoop), 2) = vbCrLf Then
      Else
        MillSection = MillSection & MillCannedCycleSectionName(CurrentLoop) & MillCannedCycleSectionNumber(CurrentLoop)
      End If
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 200
    ' The general banner and the two stop sections below do not depend on any array, so this part
    ' of the text is fixed.
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    MillSection = MillSection & "*  G E N E R A L   T E M P L A T E   S E C T I O N S" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & "*----------------------------------------" & vbCrLf
    MillSection = MillSection & "*  Program stop - Option stop" & vbCrLf
    MillSection = MillSection & "*----------------------------------------" & vbCrLf
    MillSection = MillSection & "*" & vbCrLf
    ' These two stop sections are always written, not taken from the arrays, so they appear even
    ' when every list is empty. M00 and M01 are the standard program stop and optional stop codes.
    MillSection = MillSection & ":SECTION=PROGRAM_STOP" & vbCrLf
    ' The template line is appended as literal text. The bracketed tokens pass through unchanged
    ' and are not read by this routine.
    MillSection = MillSection & ":T:<N><M:00><EOL>" & vbCrLf
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & ":SECTION=OPTIONAL_STOP" & vbCrLf
    MillSection = MillSection & ":T:<N><M:01><EOL>" & vbCrLf
    ' Entries 1-5 are error messages and entry 6 onward is end of tape.
    CurrentLoop = 1
    Do
      ' The error message heading is written on the first pass before the end test, so it always
      ' appears.
      If CurrentLoop = 1 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  Error Message Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      ' With five error message slots, index 6 starts End Of Tape. If any of entries 1 to 5 is
      ' empty, this heading and every end of tape entry are dropped.
      If CurrentLoop = 6 Then
        MillSection = MillSection & "*" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
        MillSection = MillSection & "*  End Of Tape Sections" & vbCrLf
        MillSection = MillSection & "*----------------------------------------" & vbCrLf
      End If
      If MillMiscSectionActual(CurrentLoop) = "" Then Exit Do
      If MillMiscSectionNumber(CurrentLoop) = "" Or VB.Left(MillMiscSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillMiscSectionNumber(CurrentLoop), 2) = vbCrLf Then
      Else
        MillSection = MillSection & MillMiscSectionName(CurrentLoop) & MillMiscSectionNumber(CurrentLoop)
      End If
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 200
    ' The sub spindle banner is written before its loop, so it appears even when entry 1 is empty
    ' and nothing follows it.
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    MillSection = MillSection & "*  S U B   S P I N D L E   S E C T I O N S" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    ' This list has no headings of its own, only the title above.
    CurrentLoop = 1
    Do
      ' The end test comes first in this loop, so an empty entry 1 leaves the banner alone at the
      ' end of the text when probing is unchecked.
      If MillSubSpindleSectionActual(CurrentLoop) = "" Then Exit Do
      If MillSubSpindleSectionNumber(CurrentLoop) = "" Or VB.Left(MillSubSpindleSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillSubSpindleSectionNumber(CurrentLoop), 2) = vbCrLf Then
      Else
        MillSection = MillSection & MillSubSpindleSectionName(CurrentLoop) & MillSubSpindleSectionNumber(CurrentLoop)
      End If
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 200
   ' The probe title and list are only written when probing is checked. When it is unchecked, the
   ' text ends after the sub spindle list.
   If chkProbing.Checked = True Then
    ' The probe title is written before the loop, so a checked box with an empty entry 1 gives the
    ' banner with no probe sections under it.
    MillSection = MillSection & "*" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    MillSection = MillSection & "*  T O U C H   P R O B E   C Y C L E S" & vbCrLf
    MillSection = MillSection & "********************************************************************" & vbCrLf
    ' The probe list covers indices 1 to 69 only, not 200.
    CurrentLoop = 1
    ' The bound is checked at the bottom: after entry 69 the counter becomes 70, 70 > 69 holds,
    ' and the loop ends. Indices 70 and above are never read, even when filled.
    Do
      If MillProbeSectionActual(CurrentLoop) = "" Then Exit Do
      ' Here the skip test picks between two outputs rather than only leaving the entry out. The
      ' Actual entry must still be filled, because the end test above runs first.
      If MillProbeSectionNumber(CurrentLoop) = "" Or VB.Left(MillProbeSectionNumber(CurrentLoop), 4) = "None" Or VB.Left(MillProbeSectionNumber(CurrentLoop), 2) = vbCrLf Then
        ' Other lists skip an entry with no code, but here its no-code name is written instead
        ' while ProbeLoaded is 0, so the section is still listed. With ProbeLoaded not 0 it is
        ' left out as in the other lists.
        If ProbeLoaded = 0 Then
          ' Only the no-code name is appended, with no Number after it, so that text alone makes
          ' the entry's lines and must carry its own line ending. Example: with ProbeLoaded 0 and
          ' entry 4's Number "None", entry 4 prints MillProbeNoCodeSectionName(4); with
          ' ProbeLoaded 1 it prints nothing.
          MillSection = MillSection & MillProbeNoCodeSectionName(CurrentLoop)
        End If
      Else
        ' A probe entry that has code prints Name then Number, as in every other list, whatever
        ' ProbeLoaded holds.
        MillSection = MillSection & MillProbeSectionName(CurrentLoop) & MillProbeSectionNumber(CurrentLoop)
      End If
      CurrentLoop = CurrentLoop + 1
    Loop Until CurrentLoop > 69
   End If
  End Sub
#End Region

End Class
