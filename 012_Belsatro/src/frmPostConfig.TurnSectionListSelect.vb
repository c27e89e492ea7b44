Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Shows the section picked in lstSectionList for the checked category and axis count.
	''' lblSection gets the slot's name from the ...SectionActual array, txtWindow gets its editable
	''' template from the matching ...SectionNumber array, and the category's Count variable records
	''' which slot is on screen. Each branch calls SelectedItem.ToString, so this needs a selected
	''' row; with no row selected the call throws.
	''' </summary>
	Private Sub lstSectionList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstSectionList.SelectedIndexChanged
		' Cleared first so that if no category option is checked, the category stays empty. In
		' that case lblSection, txtWindow and every Count keep what the previous selection left.
		WhichSectionCatagory = ""
		
		' Items are matched by exact text. If a list entry is renamed without changing the string
		' here, nothing is shown, but WhichSectionCatagory is still set.
		If optProgramStart.Checked = True Then
			' This name is written before any item is matched. An unmatched item therefore leaves
			' the new category name next to the previous section's label, text and count.
			WhichSectionCatagory = "TurnStartProgram"
			' The 2-axis list uses slots 1, 9 and 10 only. No entry in this category reaches slots
			' 2, 3 or 8.
			If opt2Axis.Checked = True Then
				' Slot number, Count value and both array indexes must stay equal within each
				' block. For example, "Start Of Tape" reads TurnStartProgramSectionActual(1) and
				' TurnStartProgramSectionNumber(1), and sets TurnStartProgramCount to 1.
				If lstSectionList.SelectedItem.ToString = "Start Of Tape" Then
					' Every block runs its three steps in this order: label, then Count, then
					' txtWindow. Count is written before txtWindow.Text, so any handler that runs
					' when the window text changes already sees the new slot number, not the
					' previous one.
					lblSection.Text = TurnStartProgramSectionActual(1)
					' The slot number also sets the array bounds this handler needs. The highest
					' start program index read is 16, so TurnStartProgramSectionActual and
					' TurnStartProgramSectionNumber must reach index 16. If they don't, the 6- and
					' 8-axis front sync entry throws IndexOutOfRangeException.
					TurnStartProgramCount = 1
					' txtWindow gets the array element as it stands. Nothing in this handler
					' copies an edited window back into the array, so the array keeps its value
					' until other code writes it.
					txtWindow.Text = TurnStartProgramSectionNumber(1)
				End If
				' "Blank Line" (9) and "Oper Name" (10) are repeated under every axis count and
				' always map to the same slots.
				If lstSectionList.SelectedItem.ToString = "Blank Line" Then
					' Each test is a separate If, not ElseIf, so every test in the block runs and
					' reads SelectedItem again, even after an earlier test matched. The texts
					' within a block all differ, so at most one test per block assigns anything.
					lblSection.Text = TurnStartProgramSectionActual(9)
					TurnStartProgramCount = 9
					txtWindow.Text = TurnStartProgramSectionNumber(9)
				End If
				' The "=" text comparison is exact and, under the default Option Compare Binary,
				' case-sensitive. A list entry of "Oper name", or one with a trailing space,
				' matches nothing here.
				If lstSectionList.SelectedItem.ToString = "Oper Name" Then
					lblSection.Text = TurnStartProgramSectionActual(10)
					TurnStartProgramCount = 10
					txtWindow.Text = TurnStartProgramSectionNumber(10)
				End If
			End If
			' From 4 axes up, the single start slot 1 is replaced by separate rear (4) and front
			' (6) slots.
			If opt4Axis.Checked = True Then
				' The plain "Start Of Tape" text has no test in this block. Selecting it while
				' opt4Axis is checked changes only WhichSectionCatagory and leaves the previously
				' shown section on screen.
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Rear1" Then
					lblSection.Text = TurnStartProgramSectionActual(4)
					TurnStartProgramCount = 4
					txtWindow.Text = TurnStartProgramSectionNumber(4)
				End If
				' Rear and front take separate runs of slots: rear uses 4 and 5, front uses 6 and
				' 7. Front1 is therefore 6, two above Rear1, not 5.
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Front1" Then
					lblSection.Text = TurnStartProgramSectionActual(6)
					TurnStartProgramCount = 6
					txtWindow.Text = TurnStartProgramSectionNumber(6)
				End If
				' The plain sync code slots 13 and 15 are offered only at 4 axes. At 6 and 8 axes
				' the "Multi" slots 14 and 16 are used instead.
				If lstSectionList.SelectedItem.ToString = "Add Rear Sync Code" Then
					' Each Multi sync slot is its plain slot plus one: rear 13 and 14, front 15
					' and 16. "Add Rear Sync Code Multi" never matches this test, because the
					' comparison is on the whole string, not a prefix.
					lblSection.Text = TurnStartProgramSectionActual(13)
					TurnStartProgramCount = 13
					txtWindow.Text = TurnStartProgramSectionNumber(13)
				End If
				If lstSectionList.SelectedItem.ToString = "Add Front Sync Code" Then
					lblSection.Text = TurnStartProgramSectionActual(15)
					TurnStartProgramCount = 15
					txtWindow.Text = TurnStartProgramSectionNumber(15)
				End If
				' Error slots 11 (rear) and 12 (front) are shared by the 4-, 6- and 8-axis lists.
				If lstSectionList.SelectedItem.ToString = "Rear Error" Then
					lblSection.Text = TurnStartProgramSectionActual(11)
					TurnStartProgramCount = 11
					txtWindow.Text = TurnStartProgramSectionNumber(11)
				End If
				If lstSectionList.SelectedItem.ToString = "Front Error" Then
					lblSection.Text = TurnStartProgramSectionActual(12)
					TurnStartProgramCount = 12
					txtWindow.Text = TurnStartProgramSectionNumber(12)
				End If
				' "Blank Line" and "Oper Name" are tested again inside each axis block rather than
				' once outside them. Moving either to another slot means editing all four copies
				' the same way.
				If lstSectionList.SelectedItem.ToString = "Blank Line" Then
					lblSection.Text = TurnStartProgramSectionActual(9)
					TurnStartProgramCount = 9
					txtWindow.Text = TurnStartProgramSectionNumber(9)
				End If
				If lstSectionList.SelectedItem.ToString = "Oper Name" Then
					lblSection.Text = TurnStartProgramSectionActual(10)
					TurnStartProgramCount = 10
					txtWindow.Text = TurnStartProgramSectionNumber(10)
				End If
			End If
			' 6 axes adds the second rear start slot 5. For example, "Start Of Tape Rear2" shows
			' TurnStartProgramSectionActual(5) and sets the count to 5.
			If opt6Axis.Checked = True Then
				' The axis blocks are independent Ifs, not a Select Case. If more than one axis
				' option were checked, each checked block would run in the order 2, 4, 6, 8, and
				' the last block with a matching text would decide what is shown. Shared entries
				' such as "Rear Error" give the same slot either way.
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Rear1" Then
					lblSection.Text = TurnStartProgramSectionActual(4)
					TurnStartProgramCount = 4
					txtWindow.Text = TurnStartProgramSectionNumber(4)
				End If
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Front1" Then
					lblSection.Text = TurnStartProgramSectionActual(6)
					TurnStartProgramCount = 6
					txtWindow.Text = TurnStartProgramSectionNumber(6)
				End If
				' Rear2 takes slot 5, between Rear1 (4) and Front1 (6), so the rear pair is 4 and
				' 5 and the front pair is 6 and 7.
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Rear2" Then
					lblSection.Text = TurnStartProgramSectionActual(5)
					TurnStartProgramCount = 5
					txtWindow.Text = TurnStartProgramSectionNumber(5)
				End If
				' Only the Multi sync texts are tested here. Selecting plain "Add Rear Sync Code"
				' at 6 axes matches nothing, so slot 13 can be reached only while opt4Axis is
				' checked.
				If lstSectionList.SelectedItem.ToString = "Add Rear Sync Code Multi" Then
					lblSection.Text = TurnStartProgramSectionActual(14)
					TurnStartProgramCount = 14
					txtWindow.Text = TurnStartProgramSectionNumber(14)
				End If
				If lstSectionList.SelectedItem.ToString = "Add Front Sync Code Multi" Then
					lblSection.Text = TurnStartProgramSectionActual(16)
					TurnStartProgramCount = 16
					txtWindow.Text = TurnStartProgramSectionNumber(16)
				End If
				If lstSectionList.SelectedItem.ToString = "Rear Error" Then
					lblSection.Text = TurnStartProgramSectionActual(11)
					TurnStartProgramCount = 11
					txtWindow.Text = TurnStartProgramSectionNumber(11)
				End If
				If lstSectionList.SelectedItem.ToString = "Front Error" Then
					lblSection.Text = TurnStartProgramSectionActual(12)
					TurnStartProgramCount = 12
					txtWindow.Text = TurnStartProgramSectionNumber(12)
				End If
				If lstSectionList.SelectedItem.ToString = "Blank Line" Then
					lblSection.Text = TurnStartProgramSectionActual(9)
					TurnStartProgramCount = 9
					txtWindow.Text = TurnStartProgramSectionNumber(9)
				End If
				If lstSectionList.SelectedItem.ToString = "Oper Name" Then
					lblSection.Text = TurnStartProgramSectionActual(10)
					TurnStartProgramCount = 10
					txtWindow.Text = TurnStartProgramSectionNumber(10)
				End If
			End If
			' 8 axes is the 6-axis set plus "Start Of Tape Front2" at slot 7.
			If opt8Axis.Checked = True Then
				' This block repeats every 6-axis test and adds one. An entry added to the 6-axis
				' list that must also work at 8 axes has to be tested in both blocks.
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Rear1" Then
					lblSection.Text = TurnStartProgramSectionActual(4)
					TurnStartProgramCount = 4
					txtWindow.Text = TurnStartProgramSectionNumber(4)
				End If
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Front1" Then
					lblSection.Text = TurnStartProgramSectionActual(6)
					TurnStartProgramCount = 6
					txtWindow.Text = TurnStartProgramSectionNumber(6)
				End If
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Rear2" Then
					lblSection.Text = TurnStartProgramSectionActual(5)
					TurnStartProgramCount = 5
					txtWindow.Text = TurnStartProgramSectionNumber(5)
				End If
				' Example: at 8 axes, picking "Start Of Tape Front2" sets lblSection from
				' TurnStartProgramSectionActual(7), TurnStartProgramCount to 7 and txtWindow from
				' TurnStartProgramSectionNumber(7). At 6 axes the same text matches nothing.
				If lstSectionList.SelectedItem.ToString = "Start Of Tape Front2" Then
					lblSection.Text = TurnStartProgramSectionActual(7)
					TurnStartProgramCount = 7
					txtWindow.Text = TurnStartProgramSectionNumber(7)
				End If
				If lstSectionList.SelectedItem.ToString = "Add Rear Sync Code Multi" Then
					lblSection.Text = TurnStartProgramSectionActual(14)
					TurnStartProgramCount = 14
					txtWindow.Text = TurnStartProgramSectionNumber(14)
				End If
				If lstSectionList.SelectedItem.ToString = "Add Front Sync Code Multi" Then
					lblSection.Text = TurnStartProgramSectionActual(16)
					TurnStartProgramCount = 16
					txtWindow.Text = TurnStartProgramSectionNumber(16)
				End If
				If lstSectionList.SelectedItem.ToString = "Rear Error" Then
					lblSection.Text = TurnStartProgramSectionActual(11)
					TurnStartProgramCount = 11
					txtWindow.Text = TurnStartProgramSectionNumber(11)
				End If
				If lstSectionList.SelectedItem.ToString = "Front Error" Then
					lblSection.Text = TurnStartProgramSectionActual(12)
					TurnStartProgramCount = 12
					txtWindow.Text = TurnStartProgramSectionNumber(12)
				End If
				If lstSectionList.SelectedItem.ToString = "Blank Line" Then
					lblSection.Text = TurnStartProgramSectionActual(9)
					TurnStartProgramCount = 9
					txtWindow.Text = TurnStartProgramSectionNumber(9)
				End If
				If lstSectionList.SelectedItem.ToString = "Oper Name" Then
					lblSection.Text = TurnStartProgramSectionActual(10)
					TurnStartProgramCount = 10
					txtWindow.Text = TurnStartProgramSectionNumber(10)
				End If
			End If
		End If
		
		' Tool change slots follow the same pattern: one path at 2 axes, then rear/front pairs
		' that grow with the axis count.
		If optTurnTool.Checked = True Then
			' Category blocks are separate Ifs too. If more than one category option were checked,
			' each would overwrite WhichSectionCatagory in turn, in the order start, tool, misc,
			' rapid, feed, system, canned. The last one names the category and the last matching
			' block fills lblSection and txtWindow, while every matching block still sets its own
			' Count.
			WhichSectionCatagory = "TurnToolChange"
			' The 2-axis list uses slots 1, 3, 8 and 10. No entry reaches slots 2 or 9.
			If opt2Axis.Checked = True Then
				' If no axis option is checked, nothing in this category is tested and only
				' WhichSectionCatagory changes; the same holds for the start program category.
				' SelectedItem is then never read, so an empty selection does not throw in that
				' case.
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe" Then
					lblSection.Text = TurnToolChangeSectionActual(1)
					TurnToolChangeCount = 1
					txtWindow.Text = TurnToolChangeSectionNumber(1)
				End If
				' Preload variants (3 and 10) are offered only in the 2-axis list.
				If lstSectionList.SelectedItem.ToString = "Init Preload Tool Change Lathe" Then
					' Init and sub slots are seven apart. At 2 axes "Init Tool Change Lathe" is 1
					' and "Sub Tool Change Lathe" is 8, and the preload pair is 3 and 10.
					lblSection.Text = TurnToolChangeSectionActual(3)
					TurnToolChangeCount = 3
					txtWindow.Text = TurnToolChangeSectionNumber(3)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe" Then
					lblSection.Text = TurnToolChangeSectionActual(8)
					TurnToolChangeCount = 8
					txtWindow.Text = TurnToolChangeSectionNumber(8)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Preload Tool Change Lathe" Then
					lblSection.Text = TurnToolChangeSectionActual(10)
					TurnToolChangeCount = 10
					txtWindow.Text = TurnToolChangeSectionNumber(10)
				End If
			End If
			' 4 axes uses init rear/front 4 and 6, and sub rear/front 11 and 13.
			If opt4Axis.Checked = True Then
				' The seven-slot gap holds from 4 axes up: Rear1 init 4 and sub 11, Rear2 5 and
				' 12, Front1 6 and 13, Front2 7 and 14. The init slots 4 to 7 use the same rear1,
				' rear2, front1, front2 layout as the start program category.
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Rear1" Then
					lblSection.Text = TurnToolChangeSectionActual(4)
					TurnToolChangeCount = 4
					txtWindow.Text = TurnToolChangeSectionNumber(4)
				End If
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Front1" Then
					lblSection.Text = TurnToolChangeSectionActual(6)
					TurnToolChangeCount = 6
					txtWindow.Text = TurnToolChangeSectionNumber(6)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Rear1" Then
					lblSection.Text = TurnToolChangeSectionActual(11)
					TurnToolChangeCount = 11
					txtWindow.Text = TurnToolChangeSectionNumber(11)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Front1" Then
					lblSection.Text = TurnToolChangeSectionActual(13)
					TurnToolChangeCount = 13
					txtWindow.Text = TurnToolChangeSectionNumber(13)
				End If
			End If
			' 6 axes adds the second rear pair: init slot 5 and sub slot 12.
			If opt6Axis.Checked = True Then
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Rear1" Then
					lblSection.Text = TurnToolChangeSectionActual(4)
					TurnToolChangeCount = 4
					txtWindow.Text = TurnToolChangeSectionNumber(4)
				End If
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Front1" Then
					lblSection.Text = TurnToolChangeSectionActual(6)
					TurnToolChangeCount = 6
					txtWindow.Text = TurnToolChangeSectionNumber(6)
				End If
				' Rear2 at 5 sits between Rear1 (4) and Front1 (6), as "Start Of Tape Rear2" does
				' in the start program category.
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Rear2" Then
					lblSection.Text = TurnToolChangeSectionActual(5)
					TurnToolChangeCount = 5
					txtWindow.Text = TurnToolChangeSectionNumber(5)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Rear1" Then
					lblSection.Text = TurnToolChangeSectionActual(11)
					TurnToolChangeCount = 11
					txtWindow.Text = TurnToolChangeSectionNumber(11)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Front1" Then
					lblSection.Text = TurnToolChangeSectionActual(13)
					TurnToolChangeCount = 13
					txtWindow.Text = TurnToolChangeSectionNumber(13)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Rear2" Then
					lblSection.Text = TurnToolChangeSectionActual(12)
					TurnToolChangeCount = 12
					txtWindow.Text = TurnToolChangeSectionNumber(12)
				End If
			End If
			' 8 axes adds the second front pair: init slot 7 and sub slot 14.
			If opt8Axis.Checked = True Then
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Rear1" Then
					lblSection.Text = TurnToolChangeSectionActual(4)
					TurnToolChangeCount = 4
					txtWindow.Text = TurnToolChangeSectionNumber(4)
				End If
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Front1" Then
					lblSection.Text = TurnToolChangeSectionActual(6)
					TurnToolChangeCount = 6
					txtWindow.Text = TurnToolChangeSectionNumber(6)
				End If
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Rear2" Then
					lblSection.Text = TurnToolChangeSectionActual(5)
					TurnToolChangeCount = 5
					txtWindow.Text = TurnToolChangeSectionNumber(5)
				End If
				' Front2 at 7 and its sub slot 14 are the highest tool change slots, so
				' TurnToolChangeSectionActual and TurnToolChangeSectionNumber are read up to index
				' 14.
				If lstSectionList.SelectedItem.ToString = "Init Tool Change Lathe Front2" Then
					lblSection.Text = TurnToolChangeSectionActual(7)
					TurnToolChangeCount = 7
					txtWindow.Text = TurnToolChangeSectionNumber(7)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Rear1" Then
					lblSection.Text = TurnToolChangeSectionActual(11)
					TurnToolChangeCount = 11
					txtWindow.Text = TurnToolChangeSectionNumber(11)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Front1" Then
					lblSection.Text = TurnToolChangeSectionActual(13)
					TurnToolChangeCount = 13
					txtWindow.Text = TurnToolChangeSectionNumber(13)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Rear2" Then
					lblSection.Text = TurnToolChangeSectionActual(12)
					TurnToolChangeCount = 12
					txtWindow.Text = TurnToolChangeSectionNumber(12)
				End If
				If lstSectionList.SelectedItem.ToString = "Sub Tool Change Lathe Front2" Then
					lblSection.Text = TurnToolChangeSectionActual(14)
					TurnToolChangeCount = 14
					txtWindow.Text = TurnToolChangeSectionNumber(14)
				End If
			End If
		End If
		
		' Misc sections do not depend on the axis option. Their slots 1 to 14 follow the order of
		' the tests below.
		If optTurnMisc.Checked = True Then
			WhichSectionCatagory = "TurnMisc"
			' Misc reads no axis option, so an entry picked at 2 axes and the same entry picked at
			' 8 axes edit the same slot. Index 14 is the highest Misc index read.
			If lstSectionList.SelectedItem.ToString = "Bar Feeder" Then
				lblSection.Text = TurnMiscSectionActual(1)
				TurnMiscCount = 1
				txtWindow.Text = TurnMiscSectionNumber(1)
			End If
			If lstSectionList.SelectedItem.ToString = "Bar Puller" Then
				lblSection.Text = TurnMiscSectionActual(2)
				TurnMiscCount = 2
				txtWindow.Text = TurnMiscSectionNumber(2)
			End If
			If lstSectionList.SelectedItem.ToString = "Tail Stock In" Then
				lblSection.Text = TurnMiscSectionActual(3)
				TurnMiscCount = 3
				txtWindow.Text = TurnMiscSectionNumber(3)
			End If
			If lstSectionList.SelectedItem.ToString = "Tail Stock Out" Then
				lblSection.Text = TurnMiscSectionActual(4)
				TurnMiscCount = 4
				txtWindow.Text = TurnMiscSectionNumber(4)
			End If
			' "Cancel Tool" (5) and "Cancel Lathe" (7) differ only in their last word. The
			' whole-string match keeps them apart, and a list entry that shortened either text
			' would reach neither.
			If lstSectionList.SelectedItem.ToString = "Cancel Tool" Then
				lblSection.Text = TurnMiscSectionActual(5)
				TurnMiscCount = 5
				txtWindow.Text = TurnMiscSectionNumber(5)
			End If
			If lstSectionList.SelectedItem.ToString = "Absolute Preset" Then
				lblSection.Text = TurnMiscSectionActual(6)
				TurnMiscCount = 6
				txtWindow.Text = TurnMiscSectionNumber(6)
			End If
			If lstSectionList.SelectedItem.ToString = "Cancel Lathe" Then
				lblSection.Text = TurnMiscSectionActual(7)
				TurnMiscCount = 7
				txtWindow.Text = TurnMiscSectionNumber(7)
			End If
			If lstSectionList.SelectedItem.ToString = "Return From Lathe" Then
				lblSection.Text = TurnMiscSectionActual(8)
				TurnMiscCount = 8
				txtWindow.Text = TurnMiscSectionNumber(8)
			End If
			If lstSectionList.SelectedItem.ToString = "Change CCS" Then
				lblSection.Text = TurnMiscSectionActual(9)
				TurnMiscCount = 9
				txtWindow.Text = TurnMiscSectionNumber(9)
			End If
			If lstSectionList.SelectedItem.ToString = "Change Direct RPM" Then
				lblSection.Text = TurnMiscSectionActual(10)
				TurnMiscCount = 10
				txtWindow.Text = TurnMiscSectionNumber(10)
			End If
			If lstSectionList.SelectedItem.ToString = "Shift Offset Primary" Then
				lblSection.Text = TurnMiscSectionActual(11)
				TurnMiscCount = 11
				txtWindow.Text = TurnMiscSectionNumber(11)
			End If
			If lstSectionList.SelectedItem.ToString = "Shift Offset Secondary" Then
				lblSection.Text = TurnMiscSectionActual(12)
				TurnMiscCount = 12
				txtWindow.Text = TurnMiscSectionNumber(12)
			End If
			If lstSectionList.SelectedItem.ToString = "Output Dwell" Then
				lblSection.Text = TurnMiscSectionActual(13)
				TurnMiscCount = 13
				txtWindow.Text = TurnMiscSectionNumber(13)
			End If
			' A match on this last Misc test does not end the handler. The rapid, feed, system and
			' canned tests after it still run if their own options are checked.
			If lstSectionList.SelectedItem.ToString = "Change Speed" Then
				lblSection.Text = TurnMiscSectionActual(14)
				TurnMiscCount = 14
				txtWindow.Text = TurnMiscSectionNumber(14)
			End If
		End If
		
		' Rapid move slots are not in the order of the tests. For example, "Rapid Pullout X" is
		' slot 1, while "Rapid From Tool Change" is slot 5. Look up each pair rather than counting
		' position.
		If optTurnRapidMoves.Checked = True Then
			' Like Misc, rapid moves read no axis option, so the same eleven texts map to the same
			' slots at every axis count.
			WhichSectionCatagory = "TurnRapidMove"
			' The tests run by move kind, each with a plain, X and Z entry. "Rapid From Tool
			' Change" is 5, with X at 8 and Z at 9. "Rapid To Tool Change" is 3, with 10 and 11.
			' "Rapid Move" is 4, with 6 and 7.
			If lstSectionList.SelectedItem.ToString = "Rapid From Tool Change" Then
				lblSection.Text = TurnRapidMoveSectionActual(5)
				TurnRapidMoveCount = 5
				txtWindow.Text = TurnRapidMoveSectionNumber(5)
			End If
			' "Rapid From Tool Change X" is a different full string, so it never satisfies the
			' test above. Each of the three From texts reaches exactly one slot.
			If lstSectionList.SelectedItem.ToString = "Rapid From Tool Change X" Then
				lblSection.Text = TurnRapidMoveSectionActual(8)
				TurnRapidMoveCount = 8
				txtWindow.Text = TurnRapidMoveSectionNumber(8)
			End If
			If lstSectionList.SelectedItem.ToString = "Rapid From Tool Change Z" Then
				lblSection.Text = TurnRapidMoveSectionActual(9)
				TurnRapidMoveCount = 9
				txtWindow.Text = TurnRapidMoveSectionNumber(9)
			End If
			If lstSectionList.SelectedItem.ToString = "Rapid To Tool Change" Then
				lblSection.Text = TurnRapidMoveSectionActual(3)
				TurnRapidMoveCount = 3
				txtWindow.Text = TurnRapidMoveSectionNumber(3)
			End If
			If lstSectionList.SelectedItem.ToString = "Rapid To Tool Change X" Then
				lblSection.Text = TurnRapidMoveSectionActual(10)
				TurnRapidMoveCount = 10
				txtWindow.Text = TurnRapidMoveSectionNumber(10)
			End If
			If lstSectionList.SelectedItem.ToString = "Rapid To Tool Change Z" Then
				lblSection.Text = TurnRapidMoveSectionActual(11)
				TurnRapidMoveCount = 11
				txtWindow.Text = TurnRapidMoveSectionNumber(11)
			End If
			' The pullout kind has only X and Z entries, at slots 1 and 2. No plain pullout text
			' is tested.
			If lstSectionList.SelectedItem.ToString = "Rapid Pullout X" Then
				lblSection.Text = TurnRapidMoveSectionActual(1)
				TurnRapidMoveCount = 1
				txtWindow.Text = TurnRapidMoveSectionNumber(1)
			End If
			If lstSectionList.SelectedItem.ToString = "Rapid Pullout Z" Then
				lblSection.Text = TurnRapidMoveSectionActual(2)
				TurnRapidMoveCount = 2
				txtWindow.Text = TurnRapidMoveSectionNumber(2)
			End If
			If lstSectionList.SelectedItem.ToString = "Rapid Move" Then
				lblSection.Text = TurnRapidMoveSectionActual(4)
				TurnRapidMoveCount = 4
				txtWindow.Text = TurnRapidMoveSectionNumber(4)
			End If
			If lstSectionList.SelectedItem.ToString = "Rapid Move X" Then
				lblSection.Text = TurnRapidMoveSectionActual(6)
				TurnRapidMoveCount = 6
				txtWindow.Text = TurnRapidMoveSectionNumber(6)
			End If
			' Slot 11 is the highest rapid move index read. Each index from 1 to 11 is reached by
			' exactly one text.
			If lstSectionList.SelectedItem.ToString = "Rapid Move Z" Then
				lblSection.Text = TurnRapidMoveSectionActual(7)
				TurnRapidMoveCount = 7
				txtWindow.Text = TurnRapidMoveSectionNumber(7)
			End If
		End If
		
		' Plain feed moves use the odd slots 1, 3, 5, 7 and 9, whatever the checkbox state.
		If optTurnTurningMoves.Checked = True Then
			WhichSectionCatagory = "TurnFeedMove"
			' Example with the box unchecked: "Line Move" sets lblSection from
			' TurnFeedMoveSectionActual(3), TurnFeedMoveCount to 3 and txtWindow from
			' TurnFeedMoveSectionNumber(3).
			If lstSectionList.SelectedItem.ToString = "Line Leadin Move" Then
				lblSection.Text = TurnFeedMoveSectionActual(1)
				TurnFeedMoveCount = 1
				txtWindow.Text = TurnFeedMoveSectionNumber(1)
			End If
			If lstSectionList.SelectedItem.ToString = "Line Move" Then
				lblSection.Text = TurnFeedMoveSectionActual(3)
				TurnFeedMoveCount = 3
				txtWindow.Text = TurnFeedMoveSectionNumber(3)
			End If
			If lstSectionList.SelectedItem.ToString = "Line Leadout Move" Then
				lblSection.Text = TurnFeedMoveSectionActual(5)
				TurnFeedMoveCount = 5
				txtWindow.Text = TurnFeedMoveSectionNumber(5)
			End If
			If lstSectionList.SelectedItem.ToString = "Arc Move" Then
				lblSection.Text = TurnFeedMoveSectionActual(7)
				TurnFeedMoveCount = 7
				txtWindow.Text = TurnFeedMoveSectionNumber(7)
			End If
			If lstSectionList.SelectedItem.ToString = "Radius Move" Then
				lblSection.Text = TurnFeedMoveSectionActual(9)
				TurnFeedMoveCount = 9
				txtWindow.Text = TurnFeedMoveSectionNumber(9)
			End If
			
			' The B axis variants, in the even slot just after each plain move (2, 4, 6, 8, 10),
			' are matched only while this box is checked. Otherwise picking one leaves the
			' previous section on screen.
			If chkTurnBaxisSimultaneus.Checked = True Then
				' This test sits inside the feed block, so the box matters only while
				' optTurnTurningMoves is checked. With the box checked, plain and B axis texts
				' both match; for example "Arc Move" gives 7 and "Arc Move Baxis" gives 8. Index
				' 10 is the highest feed slot read.
				If lstSectionList.SelectedItem.ToString = "Line Leadin Move Baxis" Then
					lblSection.Text = TurnFeedMoveSectionActual(2)
					TurnFeedMoveCount = 2
					txtWindow.Text = TurnFeedMoveSectionNumber(2)
				End If
				If lstSectionList.SelectedItem.ToString = "Line Move Baxis" Then
					lblSection.Text = TurnFeedMoveSectionActual(4)
					TurnFeedMoveCount = 4
					txtWindow.Text = TurnFeedMoveSectionNumber(4)
				End If
				If lstSectionList.SelectedItem.ToString = "Line Leadout Move Baxis" Then
					lblSection.Text = TurnFeedMoveSectionActual(6)
					TurnFeedMoveCount = 6
					txtWindow.Text = TurnFeedMoveSectionNumber(6)
				End If
				If lstSectionList.SelectedItem.ToString = "Arc Move Baxis" Then
					lblSection.Text = TurnFeedMoveSectionActual(8)
					TurnFeedMoveCount = 8
					txtWindow.Text = TurnFeedMoveSectionNumber(8)
				End If
				If lstSectionList.SelectedItem.ToString = "Radius Move Baxis" Then
					lblSection.Text = TurnFeedMoveSectionActual(10)
					TurnFeedMoveCount = 10
					txtWindow.Text = TurnFeedMoveSectionNumber(10)
				End If
			End If
		End If
		
		' No entry here maps to slot 6. Tapping is slot 7.
		If optTurnSystemCycles.Checked = True Then
			WhichSectionCatagory = "TurnSystemCycle"
			' Each "First" variant sits one slot before its repeat entry: "First Multiple Thread"
			' is 2 and "Multiple Thread" is 3; "First System Drilling cycle" is 4 and "System
			' Drilling cycle" is 5. Several texts here end in lowercase "cycle", and list entries
			' must match that case.
			If lstSectionList.SelectedItem.ToString = "System Threading cycle" Then
				lblSection.Text = TurnSystemCycleSectionActual(1)
				TurnSystemCycleCount = 1
				txtWindow.Text = TurnSystemCycleSectionNumber(1)
			End If
			If lstSectionList.SelectedItem.ToString = "First Multiple Thread" Then
				lblSection.Text = TurnSystemCycleSectionActual(2)
				TurnSystemCycleCount = 2
				txtWindow.Text = TurnSystemCycleSectionNumber(2)
			End If
			If lstSectionList.SelectedItem.ToString = "Multiple Thread" Then
				lblSection.Text = TurnSystemCycleSectionActual(3)
				TurnSystemCycleCount = 3
				txtWindow.Text = TurnSystemCycleSectionNumber(3)
			End If
			If lstSectionList.SelectedItem.ToString = "First System Drilling cycle" Then
				lblSection.Text = TurnSystemCycleSectionActual(4)
				TurnSystemCycleCount = 4
				txtWindow.Text = TurnSystemCycleSectionNumber(4)
			End If
			If lstSectionList.SelectedItem.ToString = "System Drilling cycle" Then
				lblSection.Text = TurnSystemCycleSectionActual(5)
				TurnSystemCycleCount = 5
				txtWindow.Text = TurnSystemCycleSectionNumber(5)
			End If
			' TurnSystemCycleSectionActual and TurnSystemCycleSectionNumber are read up to index
			' 7, even though index 6 is skipped.
			If lstSectionList.SelectedItem.ToString = "System Tapping cycle" Then
				lblSection.Text = TurnSystemCycleSectionActual(7)
				TurnSystemCycleCount = 7
				txtWindow.Text = TurnSystemCycleSectionNumber(7)
			End If
		End If
		
		' Canned cycle slots 1 to 11 follow the order of the tests below and do not depend on the
		' axis option.
		If optTurnCannedCycles.Checked = True Then
			' The category names this handler can write are TurnStartProgram, TurnToolChange,
			' TurnMisc, TurnRapidMove, TurnFeedMove, TurnSystemCycle and TurnCannedCycle, or the
			' empty string when no category option is checked.
			WhichSectionCatagory = "TurnCannedCycle"
			
			' The canned block is the last category tested. If more than one category option were
			' checked, a match here would decide lblSection and txtWindow over any earlier block.
			If lstSectionList.SelectedItem.ToString = "Canned Rough ID OD" Then
				lblSection.Text = TurnCannedCycleSectionActual(1)
				TurnCannedCycleCount = 1
				txtWindow.Text = TurnCannedCycleSectionNumber(1)
			End If
			If lstSectionList.SelectedItem.ToString = "Canned Rough Face" Then
				lblSection.Text = TurnCannedCycleSectionActual(2)
				TurnCannedCycleCount = 2
				txtWindow.Text = TurnCannedCycleSectionNumber(2)
			End If
			If lstSectionList.SelectedItem.ToString = "End Boundary" Then
				lblSection.Text = TurnCannedCycleSectionActual(3)
				TurnCannedCycleCount = 3
				txtWindow.Text = TurnCannedCycleSectionNumber(3)
			End If
			If lstSectionList.SelectedItem.ToString = "Canned X Position" Then
				lblSection.Text = TurnCannedCycleSectionActual(4)
				TurnCannedCycleCount = 4
				txtWindow.Text = TurnCannedCycleSectionNumber(4)
			End If
			If lstSectionList.SelectedItem.ToString = "Canned Z Position" Then
				lblSection.Text = TurnCannedCycleSectionActual(5)
				TurnCannedCycleCount = 5
				txtWindow.Text = TurnCannedCycleSectionNumber(5)
			End If
			' Example: "Canned Threading" sets TurnCannedCycleCount to 6 and shows element 6 of
			' both canned arrays. This is separate from the system block, whose threading entry is
			' slot 1 of a different array.
			If lstSectionList.SelectedItem.ToString = "Canned Threading" Then
				lblSection.Text = TurnCannedCycleSectionActual(6)
				TurnCannedCycleCount = 6
				txtWindow.Text = TurnCannedCycleSectionNumber(6)
			End If
			If lstSectionList.SelectedItem.ToString = "Canned Drill Single" Then
				lblSection.Text = TurnCannedCycleSectionActual(7)
				TurnCannedCycleCount = 7
				txtWindow.Text = TurnCannedCycleSectionNumber(7)
			End If
			If lstSectionList.SelectedItem.ToString = "Canned Drill Multiple" Then
				lblSection.Text = TurnCannedCycleSectionActual(8)
				TurnCannedCycleCount = 8
				txtWindow.Text = TurnCannedCycleSectionNumber(8)
			End If
			' The drilling entries fill 7 to 10 ("Canned Drill Single", "Canned Drill Multiple",
			' "Canned Pecking Multiple Pullout", "Canned Drill Cycle"), and tapping follows at 11.
			If lstSectionList.SelectedItem.ToString = "Canned Pecking Multiple Pullout" Then
				lblSection.Text = TurnCannedCycleSectionActual(9)
				TurnCannedCycleCount = 9
				txtWindow.Text = TurnCannedCycleSectionNumber(9)
			End If
			If lstSectionList.SelectedItem.ToString = "Canned Drill Cycle" Then
				lblSection.Text = TurnCannedCycleSectionActual(10)
				TurnCannedCycleCount = 10
				txtWindow.Text = TurnCannedCycleSectionNumber(10)
			End If
			' Index 11 is the highest canned slot read, so TurnCannedCycleSectionActual and
			' TurnCannedCycleSectionNumber must reach it. A match here is the last assignment the
			' handler can make before it returns.
			If lstSectionList.SelectedItem.ToString = "Canned Tapping" Then
				lblSection.Text = TurnCannedCycleSectionActual(11)
				TurnCannedCycleCount = 11
				txtWindow.Text = TurnCannedCycleSectionNumber(11)
			End If
		End If
	End Sub
End Class
