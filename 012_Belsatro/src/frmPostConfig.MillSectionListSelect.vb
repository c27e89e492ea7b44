Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs whenever the selection in MillSectionList changes. The radio option that is checked
	''' picks the category. The selected item's text then picks one numbered slot in that category's
	''' pair of arrays: "...SectionActual" and "...SectionNumber". The Actual entry goes into
	''' lblMillSection, the Number entry goes into txtMillSections, and the slot index is stored in
	''' that category's Count variable. The index for each entry is written into the code next to
	''' its text. It does not come from the item's position in the list, so reordering or inserting
	''' list items changes nothing here. Renaming an item does: its text must still match the string
	''' tested below, or selecting it loads nothing.
	''' </summary>
	Private Sub MillSectionList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MillSectionList.SelectedIndexChanged
		
		' Cleared first, so it stays empty when none of the category options below is checked. In
		' that case no block runs, and the label, text box and every Count variable keep their
		' previous values.
		WhichSectionCatagory = ""
		' The category blocks are plain If statements tested in order, not ElseIf. If more than
		' one option were checked, every matching block would run, and the category and controls
		' set by the last one would remain.
		If optMillTool.Checked Then
			' The category name is written before any item text is compared, so it changes even
			' when the selected text matches none of the tool-change labels below. In that case
			' lblMillSection, txtMillSections and MillToolChangeCount keep what an earlier
			' selection left there, possibly from another category, while WhichSectionCatagory
			' already reads "MillToolChange". Code that reads the name and the label together
			' cannot assume both came from the same selection.
			WhichSectionCatagory = "MillToolChange"
			' Every test reads SelectedItem.ToString again. An item must be selected when this
			' handler runs. When the selection is cleared (SelectedIndex -1), SelectedItem is
			' Nothing, and the first ToString inside a checked category raises
			' NullReferenceException. Items are compared by their string form, so any object whose
			' ToString returns the label works as a list item.
			If MillSectionList.SelectedItem.ToString = "Init Tool Change Mill" Then
				' Worked case: with optMillTool checked and "Init Tool Change Mill" selected, the
				' label receives element 1 of MillToolChangeSectionActual, MillToolChangeCount
				' becomes 1, and the box receives element 1 of MillToolChangeSectionNumber.
				' Element 0 of either array is never read by any branch in this handler, so the
				' tool-change slots are effectively one-based.
				lblMillSection.Text = MillToolChangeSectionActual(1)
				' The Count is assigned before txtMillSections.Text. Any TextChanged handler on
				' that box therefore already sees the new slot index when the text changes.
				MillToolChangeCount = 1
				' Option Strict Off lets the array element be assigned to Text by implicit
				' conversion, whatever the element type. Slot 1 of both arrays must hold a value,
				' or the box shows an empty string.
				txtMillSections.Text = MillToolChangeSectionNumber(1)
			End If
			
			' Slots 2 to 6 are the remaining "Init" variants: Rear1, Rear2, Front1, Front2, Baxis.
			' The tool-change arrays must hold at least index 12, or reaching the last entries
			' raises IndexOutOfRangeException.
			If MillSectionList.SelectedItem.ToString = "Init Tool Change Mill Rear1" Then
				' Rear1 sits one above the plain Init entry, so it takes slot 2. Its Sub
				' counterpart further down is 2 + 6 = 8. All three statements in each branch use
				' the same literal index, so the label, the count and the box always refer to the
				' same slot when a branch runs.
				lblMillSection.Text = MillToolChangeSectionActual(2)
				MillToolChangeCount = 2
				txtMillSections.Text = MillToolChangeSectionNumber(2)
			End If
			
			' This test runs even after an earlier test in the block has matched, because no
			' branch leaves the handler early. The twelve tool-change literals all differ from one
			' another, so at most one branch in this block writes the controls for any selection.
			If MillSectionList.SelectedItem.ToString = "Init Tool Change Mill Rear2" Then
				' Rear2 is slot 3, the next after Rear1. The Sub Rear2 entry at 9 is this index
				' plus 6.
				lblMillSection.Text = MillToolChangeSectionActual(3)
				MillToolChangeCount = 3
				txtMillSections.Text = MillToolChangeSectionNumber(3)
			End If
			
			' Front1 loads slot 4. The comparison is exact, so a list item carrying a trailing
			' space or different capitalisation skips this branch, and the previous label and box
			' contents stay on screen.
			If MillSectionList.SelectedItem.ToString = "Init Tool Change Mill Front1" Then
				lblMillSection.Text = MillToolChangeSectionActual(4)
				MillToolChangeCount = 4
				txtMillSections.Text = MillToolChangeSectionNumber(4)
			End If
			
			' Front2 is slot 5. Its Sub counterpart is 11.
			If MillSectionList.SelectedItem.ToString = "Init Tool Change Mill Front2" Then
				lblMillSection.Text = MillToolChangeSectionActual(5)
				MillToolChangeCount = 5
				txtMillSections.Text = MillToolChangeSectionNumber(5)
			End If
			
			' Baxis closes the Init run at slot 6. Six is also the stride to the Sub entries: for
			' any Init label at index n, the matching Sub label is at n + 6.
			If MillSectionList.SelectedItem.ToString = "Init Tool Change Mill Baxis" Then
				lblMillSection.Text = MillToolChangeSectionActual(6)
				MillToolChangeCount = 6
				txtMillSections.Text = MillToolChangeSectionNumber(6)
			End If
			
			' Slots 7 to 12 repeat the 1 to 6 layout for the "Sub" tool changes. For example, "Sub
			' Tool Change Mill Front1" maps to 10, which is 4 + 6, matching "Init Tool Change Mill
			' Front1" at 4.
			If MillSectionList.SelectedItem.ToString = "Sub Tool Change Mill" Then
				' The plain Sub entry maps to 7, which is 1 + 6. After this block runs with a
				' match, MillToolChangeCount lies between 1 and 12. Without a match, it keeps its
				' old value.
				lblMillSection.Text = MillToolChangeSectionActual(7)
				MillToolChangeCount = 7
				txtMillSections.Text = MillToolChangeSectionNumber(7)
			End If
			
			' Sub Rear1 is 8, which is Init Rear1 at 2 plus 6.
			If MillSectionList.SelectedItem.ToString = "Sub Tool Change Mill Rear1" Then
				lblMillSection.Text = MillToolChangeSectionActual(8)
				MillToolChangeCount = 8
				txtMillSections.Text = MillToolChangeSectionNumber(8)
			End If
			
			' Sub Rear2 is 9, which is 3 + 6.
			If MillSectionList.SelectedItem.ToString = "Sub Tool Change Mill Rear2" Then
				lblMillSection.Text = MillToolChangeSectionActual(9)
				MillToolChangeCount = 9
				txtMillSections.Text = MillToolChangeSectionNumber(9)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Sub Tool Change Mill Front1" Then
				lblMillSection.Text = MillToolChangeSectionActual(10)
				MillToolChangeCount = 10
				txtMillSections.Text = MillToolChangeSectionNumber(10)
			End If
			
			' Sub Front2 is 11, which is Init Front2 at 5 plus 6.
			If MillSectionList.SelectedItem.ToString = "Sub Tool Change Mill Front2" Then
				lblMillSection.Text = MillToolChangeSectionActual(11)
				MillToolChangeCount = 11
				txtMillSections.Text = MillToolChangeSectionNumber(11)
			End If
			
			' This is the highest tool-change slot read here, 12.
			If MillSectionList.SelectedItem.ToString = "Sub Tool Change Mill Baxis" Then
				lblMillSection.Text = MillToolChangeSectionActual(12)
				MillToolChangeCount = 12
				txtMillSections.Text = MillToolChangeSectionNumber(12)
			End If
			
		End If
		
		' Misc sections fill slots 1 to 11 of MillMiscSectionActual and MillMiscSectionNumber.
		' Both arrays need an upper bound of at least 11.
		If optMillMisc.Checked Then
			' As in the tool-change block, the category name is set before any text is matched.
			' With optMillMisc checked, selecting a text that appears only in another category's
			' labels changes the name but leaves MillMiscCount, the label and the box untouched.
			WhichSectionCatagory = "MillMisc"
			' The strings are compared with VB's = operator. Under Option Compare Binary, the VB
			' default, that is an exact, case-sensitive match, so the list text must agree
			' character for character.
			If MillSectionList.SelectedItem.ToString = "Output Error Code" Then
				' Worked case: "Output Error Code" is slot 1. The label shows
				' MillMiscSectionActual(1), MillMiscCount becomes 1, and the box shows
				' MillMiscSectionNumber(1).
				lblMillSection.Text = MillMiscSectionActual(1)
				MillMiscCount = 1
				txtMillSections.Text = MillMiscSectionNumber(1)
			End If
			
			' Slot 2. Unlike the motion categories, the misc slots do not repeat a setup pattern.
			' Each label is paired with its index directly in its own test.
			If MillSectionList.SelectedItem.ToString = "Absolute Preset Mill" Then
				lblMillSection.Text = MillMiscSectionActual(2)
				MillMiscCount = 2
				txtMillSections.Text = MillMiscSectionNumber(2)
			End If
			
			' The orientation entry and its cancel sit next to each other at 3 and 4. Inserting a
			' new misc entry between them would mean renumbering both arrays and every test that
			' follows.
			If MillSectionList.SelectedItem.ToString = "Output Polar Spindle Orientation" Then
				lblMillSection.Text = MillMiscSectionActual(3)
				MillMiscCount = 3
				txtMillSections.Text = MillMiscSectionNumber(3)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Output Cancel Polar Spindle Orientation" Then
				lblMillSection.Text = MillMiscSectionActual(4)
				MillMiscCount = 4
				txtMillSections.Text = MillMiscSectionNumber(4)
			End If
			
			' RPM Cap is slot 5, the last single entry before the End Of Tape run starts at 6.
			If MillSectionList.SelectedItem.ToString = "RPM Cap" Then
				lblMillSection.Text = MillMiscSectionActual(5)
				MillMiscCount = 5
				txtMillSections.Text = MillMiscSectionNumber(5)
			End If
			
			' Slots 6 to 11 are the "End Of Tape" variants: plain, Front, Front1, Front2, Rear1,
			' Rear2.
			If MillSectionList.SelectedItem.ToString = "End Of Tape" Then
				lblMillSection.Text = MillMiscSectionActual(6)
				MillMiscCount = 6
				txtMillSections.Text = MillMiscSectionNumber(6)
			End If
			
			' End Of Tape Front is 7, one past the plain End Of Tape at 6.
			If MillSectionList.SelectedItem.ToString = "End Of Tape Front" Then
				lblMillSection.Text = MillMiscSectionActual(7)
				MillMiscCount = 7
				txtMillSections.Text = MillMiscSectionNumber(7)
			End If
			
			' Front1 is 8. Front1 and Front2 follow the general Front entry rather than replacing
			' it, so all three Front slots exist side by side.
			If MillSectionList.SelectedItem.ToString = "End Of Tape Front1" Then
				lblMillSection.Text = MillMiscSectionActual(8)
				MillMiscCount = 8
				txtMillSections.Text = MillMiscSectionNumber(8)
			End If
			
			If MillSectionList.SelectedItem.ToString = "End Of Tape Front2" Then
				lblMillSection.Text = MillMiscSectionActual(9)
				MillMiscCount = 9
				txtMillSections.Text = MillMiscSectionNumber(9)
			End If
			
			' Rear1 is 10. There is no general "End Of Tape Rear" entry, so the Rear variants
			' follow Front2 directly.
			If MillSectionList.SelectedItem.ToString = "End Of Tape Rear1" Then
				lblMillSection.Text = MillMiscSectionActual(10)
				MillMiscCount = 10
				txtMillSections.Text = MillMiscSectionNumber(10)
			End If
			
			' Rear2 at 11 is the highest misc slot read here, which is why both misc arrays need
			' index 11.
			If MillSectionList.SelectedItem.ToString = "End Of Tape Rear2" Then
				lblMillSection.Text = MillMiscSectionActual(11)
				MillMiscCount = 11
				txtMillSections.Text = MillMiscSectionNumber(11)
			End If
			
		End If
		
		' Rapid moves use slots 1 to 137, the largest block in this handler. Both MillRapidMove
		' arrays must reach index 137.
		If optMillRapid.Checked Then
			' The category name is again written before matching. MillRapidMoveCount is the only
			' count this block can change, so the counts of the other categories stay as they were
			' while rapid items are chosen.
			WhichSectionCatagory = "MillRapidMove"
			' Slots 1 to 8 are the plain "Down" rapids, in this order: X OD Fixed, X OD Free, X OD
			' Cylindrical, Z Face Fixed, Z Face Free, Z Face Polar, Baxis, 5axis.
			If MillSectionList.SelectedItem.ToString = "Rapid X Down OD Fixed" Then
				' Worked case: "Rapid X Down OD Fixed" is slot 1. The eight Down labels define
				' base positions 1 to 8, which the First, Up and Last groups reuse with offsets of
				' 8, 16 and 24.
				lblMillSection.Text = MillRapidMoveSectionActual(1)
				MillRapidMoveCount = 1
				txtMillSections.Text = MillRapidMoveSectionNumber(1)
			End If
			
			' OD Free is position 2. Its First, Up and Last versions are at 10, 18 and 26.
			If MillSectionList.SelectedItem.ToString = "Rapid X Down OD Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(2)
				MillRapidMoveCount = 2
				txtMillSections.Text = MillRapidMoveSectionNumber(2)
			End If
			
			' OD Cylindrical is position 3. The same offsets give 11, 19 and 27.
			If MillSectionList.SelectedItem.ToString = "Rapid X Down OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(3)
				MillRapidMoveCount = 3
				txtMillSections.Text = MillRapidMoveSectionNumber(3)
			End If
			
			' Face Fixed is position 4 and moves along Z rather than X, as the label shows. Its
			' variants are 12, 20 and 28.
			If MillSectionList.SelectedItem.ToString = "Rapid Z Down Face Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(4)
				MillRapidMoveCount = 4
				txtMillSections.Text = MillRapidMoveSectionNumber(4)
			End If
			
			' Face Free is position 5, and its variants are 13, 21 and 29.
			If MillSectionList.SelectedItem.ToString = "Rapid Z Down Face Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(5)
				MillRapidMoveCount = 5
				txtMillSections.Text = MillRapidMoveSectionNumber(5)
			End If
			
			' Face Polar is position 6. "First Rapid Z Down Face Polar" at 14 and "Last Rapid Z Up
			' Face Polar" at 30 follow from 6 + 8 and 6 + 24.
			If MillSectionList.SelectedItem.ToString = "Rapid Z Down Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(6)
				MillRapidMoveCount = 6
				txtMillSections.Text = MillRapidMoveSectionNumber(6)
			End If
			
			' "Rapid Down Baxis" is position 7. Its First counterpart is spelled "First Rapid Z
			' Down Baxis", with a Z that this label lacks. Each list item must carry the exact
			' wording of its own test.
			If MillSectionList.SelectedItem.ToString = "Rapid Down Baxis" Then
				lblMillSection.Text = MillRapidMoveSectionActual(7)
				MillRapidMoveCount = 7
				txtMillSections.Text = MillRapidMoveSectionNumber(7)
			End If
			
			' The five-axis entry is position 8, the last of the base run. Its First, Up and Last
			' versions are at 16, 24 and 32.
			If MillSectionList.SelectedItem.ToString = "5axis Rapid Down Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(8)
				MillRapidMoveCount = 8
				txtMillSections.Text = MillRapidMoveSectionNumber(8)
			End If
			
			' Slots 9 to 16 repeat the 1 to 8 order for the "First" down rapids. For example,
			' "First Rapid Z Down Face Polar" is 14, which is 6 + 8.
			If MillSectionList.SelectedItem.ToString = "First Rapid X Down OD Fixed" Then
				' First X Down OD Fixed is 9, which is base position 1 plus 8.
				lblMillSection.Text = MillRapidMoveSectionActual(9)
				MillRapidMoveCount = 9
				txtMillSections.Text = MillRapidMoveSectionNumber(9)
			End If
			
			' First OD Free is 10, which is 2 + 8.
			If MillSectionList.SelectedItem.ToString = "First Rapid X Down OD Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(10)
				MillRapidMoveCount = 10
				txtMillSections.Text = MillRapidMoveSectionNumber(10)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First Rapid X Down OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(11)
				MillRapidMoveCount = 11
				txtMillSections.Text = MillRapidMoveSectionNumber(11)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First Rapid Z Down Face Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(12)
				MillRapidMoveCount = 12
				txtMillSections.Text = MillRapidMoveSectionNumber(12)
			End If
			
			' First Z Down Face Free is 13, which is 5 + 8.
			If MillSectionList.SelectedItem.ToString = "First Rapid Z Down Face Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(13)
				MillRapidMoveCount = 13
				txtMillSections.Text = MillRapidMoveSectionNumber(13)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First Rapid Z Down Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(14)
				MillRapidMoveCount = 14
				txtMillSections.Text = MillRapidMoveSectionNumber(14)
			End If
			
			' Slot 15 is 7 + 8. The literal includes "Z", unlike the Up and Last Baxis labels, so
			' the list item must match this spelling.
			If MillSectionList.SelectedItem.ToString = "First Rapid Z Down Baxis" Then
				lblMillSection.Text = MillRapidMoveSectionActual(15)
				MillRapidMoveCount = 15
				txtMillSections.Text = MillRapidMoveSectionNumber(15)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First 5axis Rapid Down Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(16)
				MillRapidMoveCount = 16
				txtMillSections.Text = MillRapidMoveSectionNumber(16)
			End If
			
			' Slots 17 to 24 are the "Up" rapids in the same order as 1 to 8. Slots 25 to 32 are
			' the "Last" up rapids in that order again.
			If MillSectionList.SelectedItem.ToString = "Rapid X Up OD Fixed" Then
				' Up rapids start at 17, which is 1 + 16. The Up labels keep the same axis letters
				' as the Down labels they mirror.
				lblMillSection.Text = MillRapidMoveSectionActual(17)
				MillRapidMoveCount = 17
				txtMillSections.Text = MillRapidMoveSectionNumber(17)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Up OD Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(18)
				MillRapidMoveCount = 18
				txtMillSections.Text = MillRapidMoveSectionNumber(18)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Up OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(19)
				MillRapidMoveCount = 19
				txtMillSections.Text = MillRapidMoveSectionNumber(19)
			End If
			
			' Z Up Face Fixed is 20, which is 4 + 16.
			If MillSectionList.SelectedItem.ToString = "Rapid Z Up Face Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(20)
				MillRapidMoveCount = 20
				txtMillSections.Text = MillRapidMoveSectionNumber(20)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Up Face Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(21)
				MillRapidMoveCount = 21
				txtMillSections.Text = MillRapidMoveSectionNumber(21)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Up Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(22)
				MillRapidMoveCount = 22
				txtMillSections.Text = MillRapidMoveSectionNumber(22)
			End If
			
			' "Rapid Up Baxis" is 23, which is 7 + 16, and has no Z in its text.
			If MillSectionList.SelectedItem.ToString = "Rapid Up Baxis" Then
				lblMillSection.Text = MillRapidMoveSectionActual(23)
				MillRapidMoveCount = 23
				txtMillSections.Text = MillRapidMoveSectionNumber(23)
			End If
			
			If MillSectionList.SelectedItem.ToString = "5axis Rapid Up Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(24)
				MillRapidMoveCount = 24
				txtMillSections.Text = MillRapidMoveSectionNumber(24)
			End If
			
			' Last rapids start at 25, which is 1 + 24.
			If MillSectionList.SelectedItem.ToString = "Last Rapid X Up OD Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(25)
				MillRapidMoveCount = 25
				txtMillSections.Text = MillRapidMoveSectionNumber(25)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid X Up OD Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(26)
				MillRapidMoveCount = 26
				txtMillSections.Text = MillRapidMoveSectionNumber(26)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid X Up OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(27)
				MillRapidMoveCount = 27
				txtMillSections.Text = MillRapidMoveSectionNumber(27)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid Z Up Face Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(28)
				MillRapidMoveCount = 28
				txtMillSections.Text = MillRapidMoveSectionNumber(28)
			End If
			
			' Last Z Up Face Free is 29, which is 5 + 24.
			If MillSectionList.SelectedItem.ToString = "Last Rapid Z Up Face Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(29)
				MillRapidMoveCount = 29
				txtMillSections.Text = MillRapidMoveSectionNumber(29)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid Z Up Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(30)
				MillRapidMoveCount = 30
				txtMillSections.Text = MillRapidMoveSectionNumber(30)
			End If
			
			' "Last Rapid Up Baxis" is 31, which is 7 + 24.
			If MillSectionList.SelectedItem.ToString = "Last Rapid Up Baxis" Then
				lblMillSection.Text = MillRapidMoveSectionActual(31)
				MillRapidMoveCount = 31
				txtMillSections.Text = MillRapidMoveSectionNumber(31)
			End If
			
			' This label uses a lowercase "last", while the other Last entries are capitalised.
			' Under a case-sensitive comparison, the list item must keep the lowercase form for
			' slot 32 to load.
			If MillSectionList.SelectedItem.ToString = "5axis last Rapid Up Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(32)
				MillRapidMoveCount = 32
				txtMillSections.Text = MillRapidMoveSectionNumber(32)
			End If
			
			' Slots 33 to 82 are per-axis rapids grouped by setup: OD Fixed 33 to 39, OD Free 40
			' to 46, OD Cylindrical 47 to 53, Face Fixed 54 to 60, Face Free 61 to 67, Face Polar
			' 68 to 74, Baxis 75 to 81, then 5axis at 82. Each setup has a general entry plus six
			' axis variants.
			If MillSectionList.SelectedItem.ToString = "Rapid OD Fixed" Then
				' From here on, each setup group has seven slots, and a group starts at 33 + 7 ×
				' (group − 1). OD Fixed is group 1, so it starts at 33.
				lblMillSection.Text = MillRapidMoveSectionActual(33)
				MillRapidMoveCount = 33
				txtMillSections.Text = MillRapidMoveSectionNumber(33)
			End If
			
			' In the fixed groups, the six variants after the general entry are Z, X, Y, XZ, XY,
			' YZ at offsets +1 to +6. Here that gives 34 to 39.
			If MillSectionList.SelectedItem.ToString = "Rapid Z OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(34)
				MillRapidMoveCount = 34
				txtMillSections.Text = MillRapidMoveSectionNumber(34)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(35)
				MillRapidMoveCount = 35
				txtMillSections.Text = MillRapidMoveSectionNumber(35)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(36)
				MillRapidMoveCount = 36
				txtMillSections.Text = MillRapidMoveSectionNumber(36)
			End If
			
			' XZ is offset +4 in its group. For OD Fixed that is 33 + 4 = 37.
			If MillSectionList.SelectedItem.ToString = "Rapid XZ OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(37)
				MillRapidMoveCount = 37
				txtMillSections.Text = MillRapidMoveSectionNumber(37)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(38)
				MillRapidMoveCount = 38
				txtMillSections.Text = MillRapidMoveSectionNumber(38)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(39)
				MillRapidMoveCount = 39
				txtMillSections.Text = MillRapidMoveSectionNumber(39)
			End If
			
			' The free setups use C in place of Y, so their six variants are Z, X, C, XZ, XC and
			' CZ, not the Y set used by the fixed setups.
			If MillSectionList.SelectedItem.ToString = "Rapid OD Free" Then
				' OD Free is group 2, so it starts at 33 + 7 = 40.
				lblMillSection.Text = MillRapidMoveSectionActual(40)
				MillRapidMoveCount = 40
				txtMillSections.Text = MillRapidMoveSectionNumber(40)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(41)
				MillRapidMoveCount = 41
				txtMillSections.Text = MillRapidMoveSectionNumber(41)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(42)
				MillRapidMoveCount = 42
				txtMillSections.Text = MillRapidMoveSectionNumber(42)
			End If
			
			' C takes the +3 offset that Y holds in the fixed groups, giving 40 + 3 = 43.
			If MillSectionList.SelectedItem.ToString = "Rapid C OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(43)
				MillRapidMoveCount = 43
				txtMillSections.Text = MillRapidMoveSectionNumber(43)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(44)
				MillRapidMoveCount = 44
				txtMillSections.Text = MillRapidMoveSectionNumber(44)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(45)
				MillRapidMoveCount = 45
				txtMillSections.Text = MillRapidMoveSectionNumber(45)
			End If
			
			' CZ is offset +6, giving 46, the last OD Free slot.
			If MillSectionList.SelectedItem.ToString = "Rapid CZ OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(46)
				MillRapidMoveCount = 46
				txtMillSections.Text = MillRapidMoveSectionNumber(46)
			End If
			
			' OD Cylindrical is group 3, starting at 33 + 14 = 47. Its variants are Z, X, C, XZ,
			' XY, YZ, which is neither the fixed Y set nor the free C set, and its labels have no
			' trailing "Mill".
			If MillSectionList.SelectedItem.ToString = "Rapid OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(47)
				MillRapidMoveCount = 47
				txtMillSections.Text = MillRapidMoveSectionNumber(47)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(48)
				MillRapidMoveCount = 48
				txtMillSections.Text = MillRapidMoveSectionNumber(48)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(49)
				MillRapidMoveCount = 49
				txtMillSections.Text = MillRapidMoveSectionNumber(49)
			End If
			
			' C at offset +3 gives 50. The next two cylindrical variants switch back to Y pairs,
			' XY and YZ.
			If MillSectionList.SelectedItem.ToString = "Rapid C OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(50)
				MillRapidMoveCount = 50
				txtMillSections.Text = MillRapidMoveSectionNumber(50)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(51)
				MillRapidMoveCount = 51
				txtMillSections.Text = MillRapidMoveSectionNumber(51)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(52)
				MillRapidMoveCount = 52
				txtMillSections.Text = MillRapidMoveSectionNumber(52)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(53)
				MillRapidMoveCount = 53
				txtMillSections.Text = MillRapidMoveSectionNumber(53)
			End If
			
			' Face Fixed is group 4, starting at 33 + 21 = 54. Its variant labels end in "Mill"
			' like the OD fixed ones.
			If MillSectionList.SelectedItem.ToString = "Rapid Face Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(54)
				MillRapidMoveCount = 54
				txtMillSections.Text = MillRapidMoveSectionNumber(54)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(55)
				MillRapidMoveCount = 55
				txtMillSections.Text = MillRapidMoveSectionNumber(55)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(56)
				MillRapidMoveCount = 56
				txtMillSections.Text = MillRapidMoveSectionNumber(56)
			End If
			
			' Y Face Fixed is 57, which is 54 + 3.
			If MillSectionList.SelectedItem.ToString = "Rapid Y Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(57)
				MillRapidMoveCount = 57
				txtMillSections.Text = MillRapidMoveSectionNumber(57)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(58)
				MillRapidMoveCount = 58
				txtMillSections.Text = MillRapidMoveSectionNumber(58)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(59)
				MillRapidMoveCount = 59
				txtMillSections.Text = MillRapidMoveSectionNumber(59)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(60)
				MillRapidMoveCount = 60
				txtMillSections.Text = MillRapidMoveSectionNumber(60)
			End If
			
			' Face Free is group 5, starting at 33 + 28 = 61, with the C variant set.
			If MillSectionList.SelectedItem.ToString = "Rapid Face Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(61)
				MillRapidMoveCount = 61
				txtMillSections.Text = MillRapidMoveSectionNumber(61)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(62)
				MillRapidMoveCount = 62
				txtMillSections.Text = MillRapidMoveSectionNumber(62)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(63)
				MillRapidMoveCount = 63
				txtMillSections.Text = MillRapidMoveSectionNumber(63)
			End If
			
			' C Face Free is 64, which is 61 + 3.
			If MillSectionList.SelectedItem.ToString = "Rapid C Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(64)
				MillRapidMoveCount = 64
				txtMillSections.Text = MillRapidMoveSectionNumber(64)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(65)
				MillRapidMoveCount = 65
				txtMillSections.Text = MillRapidMoveSectionNumber(65)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(66)
				MillRapidMoveCount = 66
				txtMillSections.Text = MillRapidMoveSectionNumber(66)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid CZ Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(67)
				MillRapidMoveCount = 67
				txtMillSections.Text = MillRapidMoveSectionNumber(67)
			End If
			
			' In the polar and Baxis groups the axis order runs X before Z. In the OD and
			' face-fixed groups it runs Z before X. The slot numbers follow the order shown, not a
			' shared pattern.
			If MillSectionList.SelectedItem.ToString = "Rapid Face Polar" Then
				' Face Polar is group 6 and starts at 68. Its labels have no "Mill" suffix, so
				' they must not be confused with the similarly named Down and Up polar entries in
				' slots 6, 14, 22 and 30.
				lblMillSection.Text = MillRapidMoveSectionActual(68)
				MillRapidMoveCount = 68
				txtMillSections.Text = MillRapidMoveSectionNumber(68)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(69)
				MillRapidMoveCount = 69
				txtMillSections.Text = MillRapidMoveSectionNumber(69)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(70)
				MillRapidMoveCount = 70
				txtMillSections.Text = MillRapidMoveSectionNumber(70)
			End If
			
			' Y Face Polar is 71, which is 68 + 3, even though X and Z swapped places before it.
			If MillSectionList.SelectedItem.ToString = "Rapid Y Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(71)
				MillRapidMoveCount = 71
				txtMillSections.Text = MillRapidMoveSectionNumber(71)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(72)
				MillRapidMoveCount = 72
				txtMillSections.Text = MillRapidMoveSectionNumber(72)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(73)
				MillRapidMoveCount = 73
				txtMillSections.Text = MillRapidMoveSectionNumber(73)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(74)
				MillRapidMoveCount = 74
				txtMillSections.Text = MillRapidMoveSectionNumber(74)
			End If
			
			' Baxis is group 7 and starts at 75. Its general label reads "Rapid Face Baxis", not
			' "Rapid Baxis".
			If MillSectionList.SelectedItem.ToString = "Rapid Face Baxis" Then
				lblMillSection.Text = MillRapidMoveSectionActual(75)
				MillRapidMoveCount = 75
				txtMillSections.Text = MillRapidMoveSectionNumber(75)
			End If
			
			' X comes first in the Baxis group, so "Rapid X Baxis Mill" is 76 and "Rapid Z Baxis
			' Mill" is 77.
			If MillSectionList.SelectedItem.ToString = "Rapid X Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(76)
				MillRapidMoveCount = 76
				txtMillSections.Text = MillRapidMoveSectionNumber(76)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(77)
				MillRapidMoveCount = 77
				txtMillSections.Text = MillRapidMoveSectionNumber(77)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(78)
				MillRapidMoveCount = 78
				txtMillSections.Text = MillRapidMoveSectionNumber(78)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(79)
				MillRapidMoveCount = 79
				txtMillSections.Text = MillRapidMoveSectionNumber(79)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(80)
				MillRapidMoveCount = 80
				txtMillSections.Text = MillRapidMoveSectionNumber(80)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(81)
				MillRapidMoveCount = 81
				txtMillSections.Text = MillRapidMoveSectionNumber(81)
			End If
			
			' The five-axis move takes only slot 82, which is 75 + 7, the position an eighth group
			' would start at. It has no axis variants.
			If MillSectionList.SelectedItem.ToString = "5axis Rapid Move Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(82)
				MillRapidMoveCount = 82
				txtMillSections.Text = MillRapidMoveSectionNumber(82)
			End If
			
			' Slots 83 to 132 repeat the 33 to 82 grouping for rapids "From TC", each shifted by
			' 50. For example, "Rapid From TC Face Polar" is 118, which is 68 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC OD Fixed" Then
				' "Rapid From TC OD Fixed" is 83, which is 33 + 50. Every label in this run
				' includes "From TC", placed after the axis letters in the variants.
				lblMillSection.Text = MillRapidMoveSectionActual(83)
				MillRapidMoveCount = 83
				txtMillSections.Text = MillRapidMoveSectionNumber(83)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(84)
				MillRapidMoveCount = 84
				txtMillSections.Text = MillRapidMoveSectionNumber(84)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(85)
				MillRapidMoveCount = 85
				txtMillSections.Text = MillRapidMoveSectionNumber(85)
			End If
			
			' Y From TC OD Fixed is 86, which is 36 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid Y From TC OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(86)
				MillRapidMoveCount = 86
				txtMillSections.Text = MillRapidMoveSectionNumber(86)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(87)
				MillRapidMoveCount = 87
				txtMillSections.Text = MillRapidMoveSectionNumber(87)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(88)
				MillRapidMoveCount = 88
				txtMillSections.Text = MillRapidMoveSectionNumber(88)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC OD Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(89)
				MillRapidMoveCount = 89
				txtMillSections.Text = MillRapidMoveSectionNumber(89)
			End If
			
			' The From TC OD Free group starts at 90, which is 40 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC OD Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(90)
				MillRapidMoveCount = 90
				txtMillSections.Text = MillRapidMoveSectionNumber(90)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(91)
				MillRapidMoveCount = 91
				txtMillSections.Text = MillRapidMoveSectionNumber(91)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(92)
				MillRapidMoveCount = 92
				txtMillSections.Text = MillRapidMoveSectionNumber(92)
			End If
			
			' C From TC OD Free is 93, which is 43 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid C From TC OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(93)
				MillRapidMoveCount = 93
				txtMillSections.Text = MillRapidMoveSectionNumber(93)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(94)
				MillRapidMoveCount = 94
				txtMillSections.Text = MillRapidMoveSectionNumber(94)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC From TC OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(95)
				MillRapidMoveCount = 95
				txtMillSections.Text = MillRapidMoveSectionNumber(95)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid CZ From TC OD Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(96)
				MillRapidMoveCount = 96
				txtMillSections.Text = MillRapidMoveSectionNumber(96)
			End If
			
			' The From TC OD Cylindrical group starts at 97, which is 47 + 50, and uses the same
			' mixed Z, X, C, XZ, XY, YZ set as slots 47 to 53.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(97)
				MillRapidMoveCount = 97
				txtMillSections.Text = MillRapidMoveSectionNumber(97)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(98)
				MillRapidMoveCount = 98
				txtMillSections.Text = MillRapidMoveSectionNumber(98)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(99)
				MillRapidMoveCount = 99
				txtMillSections.Text = MillRapidMoveSectionNumber(99)
			End If
			
			' Slot 100 is 50 + 50, the C variant of the cylindrical From TC group.
			If MillSectionList.SelectedItem.ToString = "Rapid C From TC OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(100)
				MillRapidMoveCount = 100
				txtMillSections.Text = MillRapidMoveSectionNumber(100)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(101)
				MillRapidMoveCount = 101
				txtMillSections.Text = MillRapidMoveSectionNumber(101)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(102)
				MillRapidMoveCount = 102
				txtMillSections.Text = MillRapidMoveSectionNumber(102)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC OD Cylindrical" Then
				lblMillSection.Text = MillRapidMoveSectionActual(103)
				MillRapidMoveCount = 103
				txtMillSections.Text = MillRapidMoveSectionNumber(103)
			End If
			
			' The From TC Face Fixed group starts at 104, which is 54 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC Face Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(104)
				MillRapidMoveCount = 104
				txtMillSections.Text = MillRapidMoveSectionNumber(104)
			End If
			
			' The item text is matched literally, so the list entry must read the same for slot
			' 105 to load.
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(105)
				MillRapidMoveCount = 105
				txtMillSections.Text = MillRapidMoveSectionNumber(105)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(106)
				MillRapidMoveCount = 106
				txtMillSections.Text = MillRapidMoveSectionNumber(106)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y From TC Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(107)
				MillRapidMoveCount = 107
				txtMillSections.Text = MillRapidMoveSectionNumber(107)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(108)
				MillRapidMoveCount = 108
				txtMillSections.Text = MillRapidMoveSectionNumber(108)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(109)
				MillRapidMoveCount = 109
				txtMillSections.Text = MillRapidMoveSectionNumber(109)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC Face Fixed Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(110)
				MillRapidMoveCount = 110
				txtMillSections.Text = MillRapidMoveSectionNumber(110)
			End If
			
			' The From TC Face Free group starts at 111, which is 61 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC Face Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(111)
				MillRapidMoveCount = 111
				txtMillSections.Text = MillRapidMoveSectionNumber(111)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(112)
				MillRapidMoveCount = 112
				txtMillSections.Text = MillRapidMoveSectionNumber(112)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(113)
				MillRapidMoveCount = 113
				txtMillSections.Text = MillRapidMoveSectionNumber(113)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid C From TC Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(114)
				MillRapidMoveCount = 114
				txtMillSections.Text = MillRapidMoveSectionNumber(114)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(115)
				MillRapidMoveCount = 115
				txtMillSections.Text = MillRapidMoveSectionNumber(115)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC From TC Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(116)
				MillRapidMoveCount = 116
				txtMillSections.Text = MillRapidMoveSectionNumber(116)
			End If
			
			' CZ From TC Face Free is 117, which is 67 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid CZ From TC Face Free Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(117)
				MillRapidMoveCount = 117
				txtMillSections.Text = MillRapidMoveSectionNumber(117)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid From TC Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(118)
				MillRapidMoveCount = 118
				txtMillSections.Text = MillRapidMoveSectionNumber(118)
			End If
			
			' As in the plain polar group, X comes before Z here. X is 119 and Z is 120, matching
			' 69 + 50 and 70 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(119)
				MillRapidMoveCount = 119
				txtMillSections.Text = MillRapidMoveSectionNumber(119)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(120)
				MillRapidMoveCount = 120
				txtMillSections.Text = MillRapidMoveSectionNumber(120)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y From TC Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(121)
				MillRapidMoveCount = 121
				txtMillSections.Text = MillRapidMoveSectionNumber(121)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(122)
				MillRapidMoveCount = 122
				txtMillSections.Text = MillRapidMoveSectionNumber(122)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(123)
				MillRapidMoveCount = 123
				txtMillSections.Text = MillRapidMoveSectionNumber(123)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC Face Polar" Then
				lblMillSection.Text = MillRapidMoveSectionActual(124)
				MillRapidMoveCount = 124
				txtMillSections.Text = MillRapidMoveSectionNumber(124)
			End If
			
			' The From TC Baxis group starts at 125, which is 75 + 50.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC Baxis" Then
				lblMillSection.Text = MillRapidMoveSectionActual(125)
				MillRapidMoveCount = 125
				txtMillSections.Text = MillRapidMoveSectionNumber(125)
			End If
			
			' This is also matched literally. The list entry must agree for slot 126 to load.
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(126)
				MillRapidMoveCount = 126
				txtMillSections.Text = MillRapidMoveSectionNumber(126)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(127)
				MillRapidMoveCount = 127
				txtMillSections.Text = MillRapidMoveSectionNumber(127)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y From TC Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(128)
				MillRapidMoveCount = 128
				txtMillSections.Text = MillRapidMoveSectionNumber(128)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(129)
				MillRapidMoveCount = 129
				txtMillSections.Text = MillRapidMoveSectionNumber(129)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(130)
				MillRapidMoveCount = 130
				txtMillSections.Text = MillRapidMoveSectionNumber(130)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC Baxis Mill" Then
				lblMillSection.Text = MillRapidMoveSectionActual(131)
				MillRapidMoveCount = 131
				txtMillSections.Text = MillRapidMoveSectionNumber(131)
			End If
			
			' The five-axis From TC entry is 132, which is 82 + 50. Its label puts "5axis" first
			' and has no "Mill" suffix.
			If MillSectionList.SelectedItem.ToString = "5axis Rapid From TC" Then
				lblMillSection.Text = MillRapidMoveSectionActual(132)
				MillRapidMoveCount = 132
				txtMillSections.Text = MillRapidMoveSectionNumber(132)
			End If
			
			' Slots 133 to 137 are the "To TC" rapids. Each setup has one entry only, with no
			' per-axis variants.
			If MillSectionList.SelectedItem.ToString = "Rapid To TC OD Fixed" Then
				' The To TC entries run OD Fixed, OD Free, Face Fixed, Face Free, Baxis at 133 to
				' 137. There are no Cylindrical or Polar To TC entries.
				lblMillSection.Text = MillRapidMoveSectionActual(133)
				MillRapidMoveCount = 133
				txtMillSections.Text = MillRapidMoveSectionNumber(133)
			End If
			
			' OD Free To TC is 134.
			If MillSectionList.SelectedItem.ToString = "Rapid To TC OD Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(134)
				MillRapidMoveCount = 134
				txtMillSections.Text = MillRapidMoveSectionNumber(134)
			End If
			
			' Face Fixed To TC is 135.
			If MillSectionList.SelectedItem.ToString = "Rapid To TC Face Fixed" Then
				lblMillSection.Text = MillRapidMoveSectionActual(135)
				MillRapidMoveCount = 135
				txtMillSections.Text = MillRapidMoveSectionNumber(135)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid To TC Face Free" Then
				lblMillSection.Text = MillRapidMoveSectionActual(136)
				MillRapidMoveCount = 136
				txtMillSections.Text = MillRapidMoveSectionNumber(136)
			End If
			
			' This is the highest rapid slot read here, 137.
			If MillSectionList.SelectedItem.ToString = "Rapid To TC Baxis" Then
				lblMillSection.Text = MillRapidMoveSectionActual(137)
				MillRapidMoveCount = 137
				txtMillSections.Text = MillRapidMoveSectionNumber(137)
			End If
			
		End If
		
		' Feed moves use slots 1 to 36 of the MillFeedMove arrays.
		If optMillFeed.Checked Then
			' The category name is set before matching, and MillFeedMoveCount is the only count
			' this block writes.
			WhichSectionCatagory = "MillFeedMove"
			' Slots 1 to 7 are the single-axis feeds, in the same setup order as the first rapid
			' block: X OD Fixed, X OD Free, X OD Cylindrical, Z Face Fixed, Z Face Free, Z Face
			' Polar, Baxis.
			If MillSectionList.SelectedItem.ToString = "Feed X OD Fixed" Then
				' Worked case: "Feed X OD Fixed" is slot 1. The label gets
				' MillFeedMoveSectionActual(1), the count becomes 1, and the box gets
				' MillFeedMoveSectionNumber(1).
				lblMillSection.Text = MillFeedMoveSectionActual(1)
				MillFeedMoveCount = 1
				txtMillSections.Text = MillFeedMoveSectionNumber(1)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed X OD Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(2)
				MillFeedMoveCount = 2
				txtMillSections.Text = MillFeedMoveSectionNumber(2)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed X OD Cylindrical" Then
				lblMillSection.Text = MillFeedMoveSectionActual(3)
				MillFeedMoveCount = 3
				txtMillSections.Text = MillFeedMoveSectionNumber(3)
			End If
			
			' Face setups feed along Z, as the label shows. This is position 4 of the seven-setup
			' order.
			If MillSectionList.SelectedItem.ToString = "Feed Z Face Fixed" Then
				lblMillSection.Text = MillFeedMoveSectionActual(4)
				MillFeedMoveCount = 4
				txtMillSections.Text = MillFeedMoveSectionNumber(4)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed Z Face Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(5)
				MillFeedMoveCount = 5
				txtMillSections.Text = MillFeedMoveSectionNumber(5)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed Z Face Polar" Then
				lblMillSection.Text = MillFeedMoveSectionActual(6)
				MillFeedMoveCount = 6
				txtMillSections.Text = MillFeedMoveSectionNumber(6)
			End If
			
			' The Baxis feed is worded "Feed Down Baxis", unlike the axis-named labels before it.
			' The list text must match that wording.
			If MillSectionList.SelectedItem.ToString = "Feed Down Baxis" Then
				lblMillSection.Text = MillFeedMoveSectionActual(7)
				MillFeedMoveCount = 7
				txtMillSections.Text = MillFeedMoveSectionNumber(7)
			End If
			
			' Slots 8 to 14 are "Line" moves in the setup order OD Fixed, OD Free, OD Cylindrical,
			' Face Fixed, Face Free, Face Polar, Baxis. Slot 15 is the five-axis line.
			If MillSectionList.SelectedItem.ToString = "Line OD Fixed" Then
				' Line moves start at 8. For a setup at position p in the seven-setup order, the
				' Line slot is p + 7.
				lblMillSection.Text = MillFeedMoveSectionActual(8)
				MillFeedMoveCount = 8
				txtMillSections.Text = MillFeedMoveSectionNumber(8)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line OD Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(9)
				MillFeedMoveCount = 9
				txtMillSections.Text = MillFeedMoveSectionNumber(9)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line OD Cylindrical" Then
				lblMillSection.Text = MillFeedMoveSectionActual(10)
				MillFeedMoveCount = 10
				txtMillSections.Text = MillFeedMoveSectionNumber(10)
			End If
			
			' Line Face Fixed is 11, which is 4 + 7.
			If MillSectionList.SelectedItem.ToString = "Line Face Fixed" Then
				lblMillSection.Text = MillFeedMoveSectionActual(11)
				MillFeedMoveCount = 11
				txtMillSections.Text = MillFeedMoveSectionNumber(11)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Face Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(12)
				MillFeedMoveCount = 12
				txtMillSections.Text = MillFeedMoveSectionNumber(12)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Face Polar" Then
				lblMillSection.Text = MillFeedMoveSectionActual(13)
				MillFeedMoveCount = 13
				txtMillSections.Text = MillFeedMoveSectionNumber(13)
			End If
			
			' The Baxis line label reads "Line Move Baxis". Its slot is 14, which is 7 + 7.
			If MillSectionList.SelectedItem.ToString = "Line Move Baxis" Then
				lblMillSection.Text = MillFeedMoveSectionActual(14)
				MillFeedMoveCount = 14
				txtMillSections.Text = MillFeedMoveSectionNumber(14)
			End If
			
			' The five-axis line is 15. Its label spells out "Five Axis", while the rapid labels
			' use "5axis".
			If MillSectionList.SelectedItem.ToString = "Five Axis Line Move Mill" Then
				lblMillSection.Text = MillFeedMoveSectionActual(15)
				MillFeedMoveCount = 15
				txtMillSections.Text = MillFeedMoveSectionNumber(15)
			End If
			
			' Slots 16 to 22 are lead-ins and 23 to 29 are lead-outs. Each follows the seven-setup
			' order used for slots 8 to 14.
			If MillSectionList.SelectedItem.ToString = "Line Leadin OD Fixed" Then
				' Lead-ins start at 16, which is Line OD Fixed at 8 plus 8. The extra 1 skips the
				' five-axis line at 15.
				lblMillSection.Text = MillFeedMoveSectionActual(16)
				MillFeedMoveCount = 16
				txtMillSections.Text = MillFeedMoveSectionNumber(16)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadin OD Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(17)
				MillFeedMoveCount = 17
				txtMillSections.Text = MillFeedMoveSectionNumber(17)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadin OD Cylindrical" Then
				lblMillSection.Text = MillFeedMoveSectionActual(18)
				MillFeedMoveCount = 18
				txtMillSections.Text = MillFeedMoveSectionNumber(18)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadin Face Fixed" Then
				lblMillSection.Text = MillFeedMoveSectionActual(19)
				MillFeedMoveCount = 19
				txtMillSections.Text = MillFeedMoveSectionNumber(19)
			End If
			
			' Leadin Face Free is 20, which is 16 + 4.
			If MillSectionList.SelectedItem.ToString = "Line Leadin Face Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(20)
				MillFeedMoveCount = 20
				txtMillSections.Text = MillFeedMoveSectionNumber(20)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadin Face Polar" Then
				lblMillSection.Text = MillFeedMoveSectionActual(21)
				MillFeedMoveCount = 21
				txtMillSections.Text = MillFeedMoveSectionNumber(21)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadin Move Baxis" Then
				lblMillSection.Text = MillFeedMoveSectionActual(22)
				MillFeedMoveCount = 22
				txtMillSections.Text = MillFeedMoveSectionNumber(22)
			End If
			
			' Lead-outs start at 23, which is 16 + 7. Each Leadout slot is its Leadin slot plus 7.
			If MillSectionList.SelectedItem.ToString = "Line Leadout OD Fixed" Then
				lblMillSection.Text = MillFeedMoveSectionActual(23)
				MillFeedMoveCount = 23
				txtMillSections.Text = MillFeedMoveSectionNumber(23)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadout OD Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(24)
				MillFeedMoveCount = 24
				txtMillSections.Text = MillFeedMoveSectionNumber(24)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadout OD Cylindrical" Then
				lblMillSection.Text = MillFeedMoveSectionActual(25)
				MillFeedMoveCount = 25
				txtMillSections.Text = MillFeedMoveSectionNumber(25)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadout Face Fixed" Then
				lblMillSection.Text = MillFeedMoveSectionActual(26)
				MillFeedMoveCount = 26
				txtMillSections.Text = MillFeedMoveSectionNumber(26)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadout Face Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(27)
				MillFeedMoveCount = 27
				txtMillSections.Text = MillFeedMoveSectionNumber(27)
			End If
			
			' Leadout Face Polar is 28, which is Leadin Face Polar at 21 plus 7.
			If MillSectionList.SelectedItem.ToString = "Line Leadout Face Polar" Then
				lblMillSection.Text = MillFeedMoveSectionActual(28)
				MillFeedMoveCount = 28
				txtMillSections.Text = MillFeedMoveSectionNumber(28)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Leadout Move Baxis" Then
				lblMillSection.Text = MillFeedMoveSectionActual(29)
				MillFeedMoveCount = 29
				txtMillSections.Text = MillFeedMoveSectionNumber(29)
			End If
			
			' Slots 30 to 36 are arcs in the same seven-setup order.
			If MillSectionList.SelectedItem.ToString = "Arc OD Fixed" Then
				' Arcs start at 30, which is 23 + 7. Each Arc slot is its Leadout slot plus 7.
				lblMillSection.Text = MillFeedMoveSectionActual(30)
				MillFeedMoveCount = 30
				txtMillSections.Text = MillFeedMoveSectionNumber(30)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Arc OD Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(31)
				MillFeedMoveCount = 31
				txtMillSections.Text = MillFeedMoveSectionNumber(31)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Arc OD Cylindrical" Then
				lblMillSection.Text = MillFeedMoveSectionActual(32)
				MillFeedMoveCount = 32
				txtMillSections.Text = MillFeedMoveSectionNumber(32)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Arc Face Fixed" Then
				lblMillSection.Text = MillFeedMoveSectionActual(33)
				MillFeedMoveCount = 33
				txtMillSections.Text = MillFeedMoveSectionNumber(33)
			End If
			
			' Arc Face Free is 34, which is 30 + 4. Both feed arrays must reach index 36 for the
			' Baxis arc that follows.
			If MillSectionList.SelectedItem.ToString = "Arc Face Free" Then
				lblMillSection.Text = MillFeedMoveSectionActual(34)
				MillFeedMoveCount = 34
				txtMillSections.Text = MillFeedMoveSectionNumber(34)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Arc Face Polar" Then
				lblMillSection.Text = MillFeedMoveSectionActual(35)
				MillFeedMoveCount = 35
				txtMillSections.Text = MillFeedMoveSectionNumber(35)
			End If
			
			' This is the highest feed slot read here, 36.
			If MillSectionList.SelectedItem.ToString = "Arc Move Baxis" Then
				lblMillSection.Text = MillFeedMoveSectionActual(36)
				MillFeedMoveCount = 36
				txtMillSections.Text = MillFeedMoveSectionNumber(36)
			End If
			
		End If
		
		' Canned drilling cycles use slots 1 to 70 of the MillCannedCycle arrays. These are 14
		' cycle types with five setups each.
		If optMillCannedDrill.Checked Then
			' The category name is set before matching, and MillCannedCycleCount is the only count
			' written in this block. A matching selection leaves it between 1 and 70.
			WhichSectionCatagory = "MillCannedCycle"
			' Each cycle type takes five consecutive slots in the order OD Fixed, OD Free, Face
			' Fixed, Face Free, Baxis. A cycle's first slot is 5 × (type position − 1) + 1. For
			' example, Tapping is the fifth type, so its slots start at 21.
			If MillSectionList.SelectedItem.ToString = "Drilling OD Fixed" Then
				' Worked case: Drilling is type 1, so its slots run from 1 to 5. "Drilling OD
				' Fixed" loads element 1 of each canned-cycle array.
				lblMillSection.Text = MillCannedCycleSectionActual(1)
				MillCannedCycleCount = 1
				txtMillSections.Text = MillCannedCycleSectionNumber(1)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Drilling OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(2)
				MillCannedCycleCount = 2
				txtMillSections.Text = MillCannedCycleSectionNumber(2)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Drilling Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(3)
				MillCannedCycleCount = 3
				txtMillSections.Text = MillCannedCycleSectionNumber(3)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Drilling Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(4)
				MillCannedCycleCount = 4
				txtMillSections.Text = MillCannedCycleSectionNumber(4)
			End If
			
			' The Baxis drilling label is "Drill Baxis", not "Drilling Baxis". It still fills the
			' fifth slot of the Drilling group.
			If MillSectionList.SelectedItem.ToString = "Drill Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(5)
				MillCannedCycleCount = 5
				txtMillSections.Text = MillCannedCycleSectionNumber(5)
			End If
			
			' Spot Drilling is type 2, so 5 × 1 + 1 = 6.
			If MillSectionList.SelectedItem.ToString = "Spot Drilling OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(6)
				MillCannedCycleCount = 6
				txtMillSections.Text = MillCannedCycleSectionNumber(6)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Spot Drilling OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(7)
				MillCannedCycleCount = 7
				txtMillSections.Text = MillCannedCycleSectionNumber(7)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Spot Drilling Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(8)
				MillCannedCycleCount = 8
				txtMillSections.Text = MillCannedCycleSectionNumber(8)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Spot Drilling Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(9)
				MillCannedCycleCount = 9
				txtMillSections.Text = MillCannedCycleSectionNumber(9)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Spot Drilling Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(10)
				MillCannedCycleCount = 10
				txtMillSections.Text = MillCannedCycleSectionNumber(10)
			End If
			
			' Pecking is type 3, starting at 11.
			If MillSectionList.SelectedItem.ToString = "Pecking OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(11)
				MillCannedCycleCount = 11
				txtMillSections.Text = MillCannedCycleSectionNumber(11)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Pecking OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(12)
				MillCannedCycleCount = 12
				txtMillSections.Text = MillCannedCycleSectionNumber(12)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Pecking Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(13)
				MillCannedCycleCount = 13
				txtMillSections.Text = MillCannedCycleSectionNumber(13)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Pecking Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(14)
				MillCannedCycleCount = 14
				txtMillSections.Text = MillCannedCycleSectionNumber(14)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Pecking Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(15)
				MillCannedCycleCount = 15
				txtMillSections.Text = MillCannedCycleSectionNumber(15)
			End If
			
			' High Speed Pecking is type 4, starting at 16.
			If MillSectionList.SelectedItem.ToString = "High Speed Pecking OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(16)
				MillCannedCycleCount = 16
				txtMillSections.Text = MillCannedCycleSectionNumber(16)
			End If
			
			If MillSectionList.SelectedItem.ToString = "High Speed Pecking OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(17)
				MillCannedCycleCount = 17
				txtMillSections.Text = MillCannedCycleSectionNumber(17)
			End If
			
			If MillSectionList.SelectedItem.ToString = "High Speed Pecking Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(18)
				MillCannedCycleCount = 18
				txtMillSections.Text = MillCannedCycleSectionNumber(18)
			End If
			
			If MillSectionList.SelectedItem.ToString = "High Speed Pecking Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(19)
				MillCannedCycleCount = 19
				txtMillSections.Text = MillCannedCycleSectionNumber(19)
			End If
			
			If MillSectionList.SelectedItem.ToString = "High Speed Pecking Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(20)
				MillCannedCycleCount = 20
				txtMillSections.Text = MillCannedCycleSectionNumber(20)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Tapping OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(21)
				MillCannedCycleCount = 21
				txtMillSections.Text = MillCannedCycleSectionNumber(21)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Tapping OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(22)
				MillCannedCycleCount = 22
				txtMillSections.Text = MillCannedCycleSectionNumber(22)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Tapping Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(23)
				MillCannedCycleCount = 23
				txtMillSections.Text = MillCannedCycleSectionNumber(23)
			End If
			
			' Tapping Face Free is the fourth setup of type 5, so 5 × 4 + 4 = 24.
			If MillSectionList.SelectedItem.ToString = "Tapping Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(24)
				MillCannedCycleCount = 24
				txtMillSections.Text = MillCannedCycleSectionNumber(24)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Tapping Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(25)
				MillCannedCycleCount = 25
				txtMillSections.Text = MillCannedCycleSectionNumber(25)
			End If
			
			' Reaming is type 6, starting at 26.
			If MillSectionList.SelectedItem.ToString = "Reaming OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(26)
				MillCannedCycleCount = 26
				txtMillSections.Text = MillCannedCycleSectionNumber(26)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reaming OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(27)
				MillCannedCycleCount = 27
				txtMillSections.Text = MillCannedCycleSectionNumber(27)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reaming Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(28)
				MillCannedCycleCount = 28
				txtMillSections.Text = MillCannedCycleSectionNumber(28)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reaming Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(29)
				MillCannedCycleCount = 29
				txtMillSections.Text = MillCannedCycleSectionNumber(29)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reaming Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(30)
				MillCannedCycleCount = 30
				txtMillSections.Text = MillCannedCycleSectionNumber(30)
			End If
			
			' Boring is type 7, starting at 31.
			If MillSectionList.SelectedItem.ToString = "Boring OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(31)
				MillCannedCycleCount = 31
				txtMillSections.Text = MillCannedCycleSectionNumber(31)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Boring OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(32)
				MillCannedCycleCount = 32
				txtMillSections.Text = MillCannedCycleSectionNumber(32)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Boring Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(33)
				MillCannedCycleCount = 33
				txtMillSections.Text = MillCannedCycleSectionNumber(33)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Boring Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(34)
				MillCannedCycleCount = 34
				txtMillSections.Text = MillCannedCycleSectionNumber(34)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Boring Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(35)
				MillCannedCycleCount = 35
				txtMillSections.Text = MillCannedCycleSectionNumber(35)
			End If
			
			' Back Boring is type 8, starting at 36.
			If MillSectionList.SelectedItem.ToString = "Back Boring OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(36)
				MillCannedCycleCount = 36
				txtMillSections.Text = MillCannedCycleSectionNumber(36)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Back Boring OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(37)
				MillCannedCycleCount = 37
				txtMillSections.Text = MillCannedCycleSectionNumber(37)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Back Boring Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(38)
				MillCannedCycleCount = 38
				txtMillSections.Text = MillCannedCycleSectionNumber(38)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Back Boring Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(39)
				MillCannedCycleCount = 39
				txtMillSections.Text = MillCannedCycleSectionNumber(39)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Back Boring Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(40)
				MillCannedCycleCount = 40
				txtMillSections.Text = MillCannedCycleSectionNumber(40)
			End If
			
			' Bore Dwell is type 9, starting at 41.
			If MillSectionList.SelectedItem.ToString = "Bore Dwell OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(41)
				MillCannedCycleCount = 41
				txtMillSections.Text = MillCannedCycleSectionNumber(41)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Bore Dwell OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(42)
				MillCannedCycleCount = 42
				txtMillSections.Text = MillCannedCycleSectionNumber(42)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Bore Dwell Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(43)
				MillCannedCycleCount = 43
				txtMillSections.Text = MillCannedCycleSectionNumber(43)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Bore Dwell Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(44)
				MillCannedCycleCount = 44
				txtMillSections.Text = MillCannedCycleSectionNumber(44)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Bore Dwell Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(45)
				MillCannedCycleCount = 45
				txtMillSections.Text = MillCannedCycleSectionNumber(45)
			End If
			
			' Ream Dwell is type 10, starting at 46.
			If MillSectionList.SelectedItem.ToString = "Ream Dwell OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(46)
				MillCannedCycleCount = 46
				txtMillSections.Text = MillCannedCycleSectionNumber(46)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Ream Dwell OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(47)
				MillCannedCycleCount = 47
				txtMillSections.Text = MillCannedCycleSectionNumber(47)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Ream Dwell Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(48)
				MillCannedCycleCount = 48
				txtMillSections.Text = MillCannedCycleSectionNumber(48)
			End If
			
			' The text ends in lowercase "free". Under a case-sensitive comparison the list entry
			' must use the same casing, or slot 49 is not loaded.
			If MillSectionList.SelectedItem.ToString = "Ream Dwell Face free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(49)
				MillCannedCycleCount = 49
				txtMillSections.Text = MillCannedCycleSectionNumber(49)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Ream Dwell Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(50)
				MillCannedCycleCount = 50
				txtMillSections.Text = MillCannedCycleSectionNumber(50)
			End If
			
			' Reverse Tapping is type 11, starting at 51.
			If MillSectionList.SelectedItem.ToString = "Reverse Tapping OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(51)
				MillCannedCycleCount = 51
				txtMillSections.Text = MillCannedCycleSectionNumber(51)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reverse Tapping OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(52)
				MillCannedCycleCount = 52
				txtMillSections.Text = MillCannedCycleSectionNumber(52)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reverse Tapping Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(53)
				MillCannedCycleCount = 53
				txtMillSections.Text = MillCannedCycleSectionNumber(53)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reverse Tapping Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(54)
				MillCannedCycleCount = 54
				txtMillSections.Text = MillCannedCycleSectionNumber(54)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Reverse Tapping Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(55)
				MillCannedCycleCount = 55
				txtMillSections.Text = MillCannedCycleSectionNumber(55)
			End If
			
			' Fine Boring is type 12, starting at 56. For example, Fine Boring Face Free is 5 × 11
			' + 4 = 59.
			If MillSectionList.SelectedItem.ToString = "Fine Boring OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(56)
				MillCannedCycleCount = 56
				txtMillSections.Text = MillCannedCycleSectionNumber(56)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Fine Boring OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(57)
				MillCannedCycleCount = 57
				txtMillSections.Text = MillCannedCycleSectionNumber(57)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Fine Boring Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(58)
				MillCannedCycleCount = 58
				txtMillSections.Text = MillCannedCycleSectionNumber(58)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Fine Boring Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(59)
				MillCannedCycleCount = 59
				txtMillSections.Text = MillCannedCycleSectionNumber(59)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Fine Boring Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(60)
				MillCannedCycleCount = 60
				txtMillSections.Text = MillCannedCycleSectionNumber(60)
			End If
			
			' Continue Drill is type 13, starting at 61.
			If MillSectionList.SelectedItem.ToString = "Continue Drill OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(61)
				MillCannedCycleCount = 61
				txtMillSections.Text = MillCannedCycleSectionNumber(61)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Continue Drill OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(62)
				MillCannedCycleCount = 62
				txtMillSections.Text = MillCannedCycleSectionNumber(62)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Continue Drill Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(63)
				MillCannedCycleCount = 63
				txtMillSections.Text = MillCannedCycleSectionNumber(63)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Continue Drill Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(64)
				MillCannedCycleCount = 64
				txtMillSections.Text = MillCannedCycleSectionNumber(64)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Continue Drill Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(65)
				MillCannedCycleCount = 65
				txtMillSections.Text = MillCannedCycleSectionNumber(65)
			End If
			
			' End Drill is type 14, starting at 66. Fourteen types of five slots each give the
			' upper index of 70.
			If MillSectionList.SelectedItem.ToString = "End Drill OD Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(66)
				MillCannedCycleCount = 66
				txtMillSections.Text = MillCannedCycleSectionNumber(66)
			End If
			
			If MillSectionList.SelectedItem.ToString = "End Drill OD Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(67)
				MillCannedCycleCount = 67
				txtMillSections.Text = MillCannedCycleSectionNumber(67)
			End If
			
			If MillSectionList.SelectedItem.ToString = "End Drill Face Fixed" Then
				lblMillSection.Text = MillCannedCycleSectionActual(68)
				MillCannedCycleCount = 68
				txtMillSections.Text = MillCannedCycleSectionNumber(68)
			End If
			
			If MillSectionList.SelectedItem.ToString = "End Drill Face Free" Then
				lblMillSection.Text = MillCannedCycleSectionActual(69)
				MillCannedCycleCount = 69
				txtMillSections.Text = MillCannedCycleSectionNumber(69)
			End If
			
			' This is the highest canned-cycle slot read here, 70.
			If MillSectionList.SelectedItem.ToString = "End Drill Baxis" Then
				lblMillSection.Text = MillCannedCycleSectionActual(70)
				MillCannedCycleCount = 70
				txtMillSections.Text = MillCannedCycleSectionNumber(70)
			End If
			
		End If
		
		' Drill positioning reads slots 2 to 71 of the MillRapidDrill arrays. Both arrays must
		' reach index 71.
		If optMillDrillRapid.Checked Then
			' The category name is set before matching. Index 1 of the MillRapidDrill arrays is
			' never loaded here, so a matching selection leaves MillRapidDrillCount between 2 and
			' 71.
			WhichSectionCatagory = "MillRapidDrill"
			' This block follows the per-axis layout of rapid slots 33 to 81, shifted by −31. For
			' example, "Rapid Z Face Polar"-style groups are absent here, and "Drill Position Face
			' Fixed" is 16 where the mill list has Face Fixed at 54 − 38. Work from the numbers
			' written in each test, not from an assumed offset.
			If MillSectionList.SelectedItem.ToString = "Drill Position OD Fixed" Then
				' Worked case: "Drill Position OD Fixed" loads element 2 of both drill arrays and
				' sets MillRapidDrillCount to 2.
				lblMillSection.Text = MillRapidDrillSectionActual(2)
				MillRapidDrillCount = 2
				txtMillSections.Text = MillRapidDrillSectionNumber(2)
			End If
			
			' The fixed drill groups order their variants Z, X, Y, XZ, XY, YZ after the Drill
			' Position entry, the same order as the mill rapid fixed groups.
			If MillSectionList.SelectedItem.ToString = "Rapid Z OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(3)
				MillRapidDrillCount = 3
				txtMillSections.Text = MillRapidDrillSectionNumber(3)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(4)
				MillRapidDrillCount = 4
				txtMillSections.Text = MillRapidDrillSectionNumber(4)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(5)
				MillRapidDrillCount = 5
				txtMillSections.Text = MillRapidDrillSectionNumber(5)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(6)
				MillRapidDrillCount = 6
				txtMillSections.Text = MillRapidDrillSectionNumber(6)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(7)
				MillRapidDrillCount = 7
				txtMillSections.Text = MillRapidDrillSectionNumber(7)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(8)
				MillRapidDrillCount = 8
				txtMillSections.Text = MillRapidDrillSectionNumber(8)
			End If
			
			' Each setup group holds a "Drill Position" entry plus its axis variants: OD Fixed 2
			' to 8, OD Free 9 to 15, Face Fixed 16 to 22, Face Free 23 to 29, Baxis 30 to 36.
			If MillSectionList.SelectedItem.ToString = "Drill Position OD Free" Then
				' Each group is seven slots wide, so OD Free starts at 2 + 7 = 9.
				lblMillSection.Text = MillRapidDrillSectionActual(9)
				MillRapidDrillCount = 9
				txtMillSections.Text = MillRapidDrillSectionNumber(9)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(10)
				MillRapidDrillCount = 10
				txtMillSections.Text = MillRapidDrillSectionNumber(10)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(11)
				MillRapidDrillCount = 11
				txtMillSections.Text = MillRapidDrillSectionNumber(11)
			End If
			
			' In the free groups, C replaces Y, giving Z, X, C, XZ, XC, CZ at offsets +1 to +6. C
			' OD Free is 9 + 3 = 12.
			If MillSectionList.SelectedItem.ToString = "Rapid C OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(12)
				MillRapidDrillCount = 12
				txtMillSections.Text = MillRapidDrillSectionNumber(12)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(13)
				MillRapidDrillCount = 13
				txtMillSections.Text = MillRapidDrillSectionNumber(13)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(14)
				MillRapidDrillCount = 14
				txtMillSections.Text = MillRapidDrillSectionNumber(14)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid CZ OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(15)
				MillRapidDrillCount = 15
				txtMillSections.Text = MillRapidDrillSectionNumber(15)
			End If
			
			' Face Fixed starts at 2 + 14 = 16.
			If MillSectionList.SelectedItem.ToString = "Drill Position Face Fixed" Then
				lblMillSection.Text = MillRapidDrillSectionActual(16)
				MillRapidDrillCount = 16
				txtMillSections.Text = MillRapidDrillSectionNumber(16)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(17)
				MillRapidDrillCount = 17
				txtMillSections.Text = MillRapidDrillSectionNumber(17)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(18)
				MillRapidDrillCount = 18
				txtMillSections.Text = MillRapidDrillSectionNumber(18)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(19)
				MillRapidDrillCount = 19
				txtMillSections.Text = MillRapidDrillSectionNumber(19)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(20)
				MillRapidDrillCount = 20
				txtMillSections.Text = MillRapidDrillSectionNumber(20)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(21)
				MillRapidDrillCount = 21
				txtMillSections.Text = MillRapidDrillSectionNumber(21)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(22)
				MillRapidDrillCount = 22
				txtMillSections.Text = MillRapidDrillSectionNumber(22)
			End If
			
			' Face Free starts at 2 + 21 = 23.
			If MillSectionList.SelectedItem.ToString = "Drill Position Face Free" Then
				lblMillSection.Text = MillRapidDrillSectionActual(23)
				MillRapidDrillCount = 23
				txtMillSections.Text = MillRapidDrillSectionNumber(23)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(24)
				MillRapidDrillCount = 24
				txtMillSections.Text = MillRapidDrillSectionNumber(24)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(25)
				MillRapidDrillCount = 25
				txtMillSections.Text = MillRapidDrillSectionNumber(25)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid C Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(26)
				MillRapidDrillCount = 26
				txtMillSections.Text = MillRapidDrillSectionNumber(26)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(27)
				MillRapidDrillCount = 27
				txtMillSections.Text = MillRapidDrillSectionNumber(27)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(28)
				MillRapidDrillCount = 28
				txtMillSections.Text = MillRapidDrillSectionNumber(28)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid CZ Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(29)
				MillRapidDrillCount = 29
				txtMillSections.Text = MillRapidDrillSectionNumber(29)
			End If
			
			' Baxis starts at 2 + 28 = 30. As in the mill Baxis group, X comes before Z, so X is
			' 31 and Z is 32.
			If MillSectionList.SelectedItem.ToString = "Drill Position Baxis" Then
				lblMillSection.Text = MillRapidDrillSectionActual(30)
				MillRapidDrillCount = 30
				txtMillSections.Text = MillRapidDrillSectionNumber(30)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(31)
				MillRapidDrillCount = 31
				txtMillSections.Text = MillRapidDrillSectionNumber(31)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(32)
				MillRapidDrillCount = 32
				txtMillSections.Text = MillRapidDrillSectionNumber(32)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(33)
				MillRapidDrillCount = 33
				txtMillSections.Text = MillRapidDrillSectionNumber(33)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(34)
				MillRapidDrillCount = 34
				txtMillSections.Text = MillRapidDrillSectionNumber(34)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(35)
				MillRapidDrillCount = 35
				txtMillSections.Text = MillRapidDrillSectionNumber(35)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(36)
				MillRapidDrillCount = 36
				txtMillSections.Text = MillRapidDrillSectionNumber(36)
			End If
			
			' Slots 37 to 71 repeat the 2 to 36 grouping for "From TC" positioning, each shifted
			' by 35. For example, "Drill Position From TC Face Fixed" is 51, which is 16 + 35.
			If MillSectionList.SelectedItem.ToString = "Drill Position From TC OD Fixed" Then
				' The From TC groups begin at 37, which is 2 + 35.
				lblMillSection.Text = MillRapidDrillSectionActual(37)
				MillRapidDrillCount = 37
				txtMillSections.Text = MillRapidDrillSectionNumber(37)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(38)
				MillRapidDrillCount = 38
				txtMillSections.Text = MillRapidDrillSectionNumber(38)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(39)
				MillRapidDrillCount = 39
				txtMillSections.Text = MillRapidDrillSectionNumber(39)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y From TC OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(40)
				MillRapidDrillCount = 40
				txtMillSections.Text = MillRapidDrillSectionNumber(40)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(41)
				MillRapidDrillCount = 41
				txtMillSections.Text = MillRapidDrillSectionNumber(41)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(42)
				MillRapidDrillCount = 42
				txtMillSections.Text = MillRapidDrillSectionNumber(42)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC OD Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(43)
				MillRapidDrillCount = 43
				txtMillSections.Text = MillRapidDrillSectionNumber(43)
			End If
			
			' From TC OD Free starts at 44, which is 9 + 35.
			If MillSectionList.SelectedItem.ToString = "Drill Position From TC OD Free" Then
				lblMillSection.Text = MillRapidDrillSectionActual(44)
				MillRapidDrillCount = 44
				txtMillSections.Text = MillRapidDrillSectionNumber(44)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(45)
				MillRapidDrillCount = 45
				txtMillSections.Text = MillRapidDrillSectionNumber(45)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(46)
				MillRapidDrillCount = 46
				txtMillSections.Text = MillRapidDrillSectionNumber(46)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid C From TC OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(47)
				MillRapidDrillCount = 47
				txtMillSections.Text = MillRapidDrillSectionNumber(47)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(48)
				MillRapidDrillCount = 48
				txtMillSections.Text = MillRapidDrillSectionNumber(48)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC From TC OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(49)
				MillRapidDrillCount = 49
				txtMillSections.Text = MillRapidDrillSectionNumber(49)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid CZ From TC OD Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(50)
				MillRapidDrillCount = 50
				txtMillSections.Text = MillRapidDrillSectionNumber(50)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Drill Position From TC Face Fixed" Then
				lblMillSection.Text = MillRapidDrillSectionActual(51)
				MillRapidDrillCount = 51
				txtMillSections.Text = MillRapidDrillSectionNumber(51)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(52)
				MillRapidDrillCount = 52
				txtMillSections.Text = MillRapidDrillSectionNumber(52)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(53)
				MillRapidDrillCount = 53
				txtMillSections.Text = MillRapidDrillSectionNumber(53)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y From TC Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(54)
				MillRapidDrillCount = 54
				txtMillSections.Text = MillRapidDrillSectionNumber(54)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(55)
				MillRapidDrillCount = 55
				txtMillSections.Text = MillRapidDrillSectionNumber(55)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(56)
				MillRapidDrillCount = 56
				txtMillSections.Text = MillRapidDrillSectionNumber(56)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC Face Fixed Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(57)
				MillRapidDrillCount = 57
				txtMillSections.Text = MillRapidDrillSectionNumber(57)
			End If
			
			' From TC Face Free starts at 58, which is 23 + 35.
			If MillSectionList.SelectedItem.ToString = "Drill Position From TC Face Free" Then
				lblMillSection.Text = MillRapidDrillSectionActual(58)
				MillRapidDrillCount = 58
				txtMillSections.Text = MillRapidDrillSectionNumber(58)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(59)
				MillRapidDrillCount = 59
				txtMillSections.Text = MillRapidDrillSectionNumber(59)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(60)
				MillRapidDrillCount = 60
				txtMillSections.Text = MillRapidDrillSectionNumber(60)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid C From TC Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(61)
				MillRapidDrillCount = 61
				txtMillSections.Text = MillRapidDrillSectionNumber(61)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(62)
				MillRapidDrillCount = 62
				txtMillSections.Text = MillRapidDrillSectionNumber(62)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XC From TC Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(63)
				MillRapidDrillCount = 63
				txtMillSections.Text = MillRapidDrillSectionNumber(63)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid CZ From TC Face Free Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(64)
				MillRapidDrillCount = 64
				txtMillSections.Text = MillRapidDrillSectionNumber(64)
			End If
			
			' From TC Baxis starts at 65, which is 30 + 35. Its last variant reaches 71, the upper
			' index both drill arrays need.
			If MillSectionList.SelectedItem.ToString = "Drill Position From TC Baxis" Then
				lblMillSection.Text = MillRapidDrillSectionActual(65)
				MillRapidDrillCount = 65
				txtMillSections.Text = MillRapidDrillSectionNumber(65)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X From TC Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(66)
				MillRapidDrillCount = 66
				txtMillSections.Text = MillRapidDrillSectionNumber(66)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z From TC Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(67)
				MillRapidDrillCount = 67
				txtMillSections.Text = MillRapidDrillSectionNumber(67)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Y From TC Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(68)
				MillRapidDrillCount = 68
				txtMillSections.Text = MillRapidDrillSectionNumber(68)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XZ From TC Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(69)
				MillRapidDrillCount = 69
				txtMillSections.Text = MillRapidDrillSectionNumber(69)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid XY From TC Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(70)
				MillRapidDrillCount = 70
				txtMillSections.Text = MillRapidDrillSectionNumber(70)
			End If
			
			' This is the highest drill-positioning slot read here, 71.
			If MillSectionList.SelectedItem.ToString = "Rapid YZ From TC Baxis Drill" Then
				lblMillSection.Text = MillRapidDrillSectionActual(71)
				MillRapidDrillCount = 71
				txtMillSections.Text = MillRapidDrillSectionNumber(71)
			End If
		End If
		
		' Spindle operations read selected slots of the MillSubSpindle arrays, up to index 23.
		' Some indices between 1 and 23 are not loaded by any entry in this list, so the numbering
		' here is not contiguous.
		If optSpindleOp.Checked Then
			' The category name is set before matching. A matching selection gives
			' MillSubSpindleCount one of 1 to 4, 9 to 13, 15 to 19 or 21 to 23. Slots 5 to 8, 14
			' and 20 are never loaded by this handler.
			WhichSectionCatagory = "MillSubSpindle"
			
			' Worked case: "Transfer Start Up" loads element 1 of both spindle arrays and sets the
			' count to 1.
			If MillSectionList.SelectedItem.ToString = "Transfer Start Up" Then
				lblMillSection.Text = MillSubSpindleSectionActual(1)
				MillSubSpindleCount = 1
				txtMillSections.Text = MillSubSpindleSectionNumber(1)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Output Spindle State" Then
				lblMillSection.Text = MillSubSpindleSectionActual(2)
				MillSubSpindleCount = 2
				txtMillSections.Text = MillSubSpindleSectionNumber(2)
			End If
			
			' Chuck Open and Chuck Close take 3 and 4, the last slots before the gap at 5 to 8.
			If MillSectionList.SelectedItem.ToString = "Output Chuck Open" Then
				lblMillSection.Text = MillSubSpindleSectionActual(3)
				MillSubSpindleCount = 3
				txtMillSections.Text = MillSubSpindleSectionNumber(3)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Output Chuck Close" Then
				lblMillSection.Text = MillSubSpindleSectionActual(4)
				MillSubSpindleCount = 4
				txtMillSections.Text = MillSubSpindleSectionNumber(4)
			End If
			
			' The index jumps from 4 to 9 at this entry. The slot numbers are fixed per label and
			' do not follow list order.
			If MillSectionList.SelectedItem.ToString = "Output Spindle Orientation" Then
				lblMillSection.Text = MillSubSpindleSectionActual(9)
				MillSubSpindleCount = 9
				txtMillSections.Text = MillSubSpindleSectionNumber(9)
			End If
			
			' Spindle Comment is 10, one after Spindle Orientation at 9.
			If MillSectionList.SelectedItem.ToString = "Output Spindle Comment" Then
				lblMillSection.Text = MillSubSpindleSectionActual(10)
				MillSubSpindleCount = 10
				txtMillSections.Text = MillSubSpindleSectionNumber(10)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Output Spindle Command" Then
				lblMillSection.Text = MillSubSpindleSectionActual(11)
				MillSubSpindleCount = 11
				txtMillSections.Text = MillSubSpindleSectionNumber(11)
			End If
			
			' Feedrate and Speed take 12 and 13. The next used slot is 15.
			If MillSectionList.SelectedItem.ToString = "Output Feedrate" Then
				lblMillSection.Text = MillSubSpindleSectionActual(12)
				MillSubSpindleCount = 12
				txtMillSections.Text = MillSubSpindleSectionNumber(12)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Output Speed" Then
				lblMillSection.Text = MillSubSpindleSectionActual(13)
				MillSubSpindleCount = 13
				txtMillSections.Text = MillSubSpindleSectionNumber(13)
			End If
			
			' Slot 14 is skipped. This entry and the next four use 15 to 19.
			If MillSectionList.SelectedItem.ToString = "Output Rapid Spindle To Position" Then
				lblMillSection.Text = MillSubSpindleSectionActual(15)
				MillSubSpindleCount = 15
				txtMillSections.Text = MillSubSpindleSectionNumber(15)
			End If
			
			' Feed To Position is 16, right after Rapid To Position at 15.
			If MillSectionList.SelectedItem.ToString = "Output Feed Spindle To Position" Then
				lblMillSection.Text = MillSubSpindleSectionActual(16)
				MillSubSpindleCount = 16
				txtMillSections.Text = MillSubSpindleSectionNumber(16)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Output Spindle Sync" Then
				lblMillSection.Text = MillSubSpindleSectionActual(17)
				MillSubSpindleCount = 17
				txtMillSections.Text = MillSubSpindleSectionNumber(17)
			End If
			
			' Rapid To Home is 18, and Feed To Home is 19, mirroring the To Position pair at 15
			' and 16.
			If MillSectionList.SelectedItem.ToString = "Output Rapid Spindle To Home" Then
				lblMillSection.Text = MillSubSpindleSectionActual(18)
				MillSubSpindleCount = 18
				txtMillSections.Text = MillSubSpindleSectionNumber(18)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Output Feed Spindle To Home" Then
				lblMillSection.Text = MillSubSpindleSectionActual(19)
				MillSubSpindleCount = 19
				txtMillSections.Text = MillSubSpindleSectionNumber(19)
			End If
			
			' Slot 20 is skipped. Coolant through "Transfer End" use 21 to 23.
			If MillSectionList.SelectedItem.ToString = "Output Coolant" Then
				lblMillSection.Text = MillSubSpindleSectionActual(21)
				MillSubSpindleCount = 21
				txtMillSections.Text = MillSubSpindleSectionNumber(21)
			End If
			
			' Change Mill Speed is 22, between Coolant at 21 and Transfer End at 23.
			If MillSectionList.SelectedItem.ToString = "Change Mill Speed" Then
				lblMillSection.Text = MillSubSpindleSectionActual(22)
				MillSubSpindleCount = 22
				txtMillSections.Text = MillSubSpindleSectionNumber(22)
			End If
			
			' This is the highest spindle slot read here, 23.
			If MillSectionList.SelectedItem.ToString = "Transfer End" Then
				lblMillSection.Text = MillSubSpindleSectionActual(23)
				MillSubSpindleCount = 23
				txtMillSections.Text = MillSubSpindleSectionNumber(23)
			End If
			
		End If
		
		' Probing reads slots 1 to 69 of the MillProbe arrays.
		If optProbing.Checked Then
			' The category name is set before matching. MillProbeCount is the only count written
			' here, and after a match it lies between 1 and 69.
			WhichSectionCatagory = "MillProbing"
			' Slots 1 to 5 are rapids "From TC" in the order Baxis, OD Fixed, OD Free, Face Fixed,
			' Face Free. Most later probe groups also start with Baxis and then follow that order.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC Baxis Probe" Then
				' Worked case: "Rapid From TC Baxis Probe" loads element 1 of both probe arrays
				' and sets MillProbeCount to 1.
				lblMillSection.Text = MillProbeSectionActual(1)
				MillProbeCount = 1
				txtMillSections.Text = MillProbeSectionNumber(1)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid From TC OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(2)
				MillProbeCount = 2
				txtMillSections.Text = MillProbeSectionNumber(2)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid From TC OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(3)
				MillProbeCount = 3
				txtMillSections.Text = MillProbeSectionNumber(3)
			End If
			
			' Face Fixed From TC is 4, the fourth entry after Baxis.
			If MillSectionList.SelectedItem.ToString = "Rapid From TC Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(4)
				MillProbeCount = 4
				txtMillSections.Text = MillProbeSectionNumber(4)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid From TC Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(5)
				MillProbeCount = 5
				txtMillSections.Text = MillProbeSectionNumber(5)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Move Baxis Probe" Then
				lblMillSection.Text = MillProbeSectionActual(6)
				MillProbeCount = 6
				txtMillSections.Text = MillProbeSectionNumber(6)
			End If
			
			' Unlike the other groups, slots 6 to 10 start with Baxis ("Rapid Move Baxis Probe")
			' and then list the four setups.
			If MillSectionList.SelectedItem.ToString = "Rapid OD Fixed Probe" Then
				' OD Fixed is 7, one after the Baxis entry at 6.
				lblMillSection.Text = MillProbeSectionActual(7)
				MillProbeCount = 7
				txtMillSections.Text = MillProbeSectionNumber(7)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(8)
				MillProbeCount = 8
				txtMillSections.Text = MillProbeSectionNumber(8)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(9)
				MillProbeCount = 9
				txtMillSections.Text = MillProbeSectionNumber(9)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(10)
				MillProbeCount = 10
				txtMillSections.Text = MillProbeSectionNumber(10)
			End If
			
			' The Up rapids take 11 to 15 in the order Baxis, X OD Fixed, X OD Free, Z Face Fixed,
			' Z Face Free.
			If MillSectionList.SelectedItem.ToString = "Rapid Up Baxis Probe" Then
				lblMillSection.Text = MillProbeSectionActual(11)
				MillProbeCount = 11
				txtMillSections.Text = MillProbeSectionNumber(11)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Up OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(12)
				MillProbeCount = 12
				txtMillSections.Text = MillProbeSectionNumber(12)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Up OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(13)
				MillProbeCount = 13
				txtMillSections.Text = MillProbeSectionNumber(13)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Up Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(14)
				MillProbeCount = 14
				txtMillSections.Text = MillProbeSectionNumber(14)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Up Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(15)
				MillProbeCount = 15
				txtMillSections.Text = MillProbeSectionNumber(15)
			End If
			
			' The Last Up rapids take 16 to 20, each five above its Up entry. For example, Last Z
			' Up Face Fixed is 14 + 5 = 19.
			If MillSectionList.SelectedItem.ToString = "Last Rapid Up Baxis Probe" Then
				lblMillSection.Text = MillProbeSectionActual(16)
				MillProbeCount = 16
				txtMillSections.Text = MillProbeSectionNumber(16)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid X Up OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(17)
				MillProbeCount = 17
				txtMillSections.Text = MillProbeSectionNumber(17)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid X Up OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(18)
				MillProbeCount = 18
				txtMillSections.Text = MillProbeSectionNumber(18)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid Z Up Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(19)
				MillProbeCount = 19
				txtMillSections.Text = MillProbeSectionNumber(19)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Last Rapid Z Up Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(20)
				MillProbeCount = 20
				txtMillSections.Text = MillProbeSectionNumber(20)
			End If
			
			' Slots 21 to 25 are "First" down rapids and 26 to 30 are down rapids, each group in
			' the order Baxis, X OD Fixed, X OD Free, Z Face Fixed, Z Face Free.
			If MillSectionList.SelectedItem.ToString = "First Rapid Down Baxis Probe" Then
				lblMillSection.Text = MillProbeSectionActual(21)
				MillProbeCount = 21
				txtMillSections.Text = MillProbeSectionNumber(21)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First Rapid X Down OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(22)
				MillProbeCount = 22
				txtMillSections.Text = MillProbeSectionNumber(22)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First Rapid X Down OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(23)
				MillProbeCount = 23
				txtMillSections.Text = MillProbeSectionNumber(23)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First Rapid Z Down Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(24)
				MillProbeCount = 24
				txtMillSections.Text = MillProbeSectionNumber(24)
			End If
			
			If MillSectionList.SelectedItem.ToString = "First Rapid Z Down Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(25)
				MillProbeCount = 25
				txtMillSections.Text = MillProbeSectionNumber(25)
			End If
			
			' The plain Down rapids start at 26, which is 21 + 5.
			If MillSectionList.SelectedItem.ToString = "Rapid Down Baxis Probe" Then
				lblMillSection.Text = MillProbeSectionActual(26)
				MillProbeCount = 26
				txtMillSections.Text = MillProbeSectionNumber(26)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Down OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(27)
				MillProbeCount = 27
				txtMillSections.Text = MillProbeSectionNumber(27)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid X Down OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(28)
				MillProbeCount = 28
				txtMillSections.Text = MillProbeSectionNumber(28)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Down Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(29)
				MillProbeCount = 29
				txtMillSections.Text = MillProbeSectionNumber(29)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Rapid Z Down Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(30)
				MillProbeCount = 30
				txtMillSections.Text = MillProbeSectionNumber(30)
			End If
			
			' Slots 31 to 35 are down feeds and 36 to 40 are up feeds. Both groups use the same
			' five-entry order as the rapids.
			If MillSectionList.SelectedItem.ToString = "Feed Down Baxis Probe" Then
				lblMillSection.Text = MillProbeSectionActual(31)
				MillProbeCount = 31
				txtMillSections.Text = MillProbeSectionNumber(31)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed X OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(32)
				MillProbeCount = 32
				txtMillSections.Text = MillProbeSectionNumber(32)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed X OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(33)
				MillProbeCount = 33
				txtMillSections.Text = MillProbeSectionNumber(33)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed Z Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(34)
				MillProbeCount = 34
				txtMillSections.Text = MillProbeSectionNumber(34)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed Z Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(35)
				MillProbeCount = 35
				txtMillSections.Text = MillProbeSectionNumber(35)
			End If
			
			' The Baxis up feed is worded "Feed Z Probe Up Baxis", with "Probe" in the middle
			' instead of at the end. The list item must use this exact order.
			If MillSectionList.SelectedItem.ToString = "Feed Z Probe Up Baxis" Then
				lblMillSection.Text = MillProbeSectionActual(36)
				MillProbeCount = 36
				txtMillSections.Text = MillProbeSectionNumber(36)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed X Up OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(37)
				MillProbeCount = 37
				txtMillSections.Text = MillProbeSectionNumber(37)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed X Up OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(38)
				MillProbeCount = 38
				txtMillSections.Text = MillProbeSectionNumber(38)
			End If
			
			' Feed Z Up Face Fixed is 39, which is down feed 34 plus 5.
			If MillSectionList.SelectedItem.ToString = "Feed Z Up Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(39)
				MillProbeCount = 39
				txtMillSections.Text = MillProbeSectionNumber(39)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Feed Z Up Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(40)
				MillProbeCount = 40
				txtMillSections.Text = MillProbeSectionNumber(40)
			End If
			
			' Slots 41 to 45 are probe line moves in the order Baxis, OD Fixed, OD Free, Face
			' Fixed, Face Free.
			If MillSectionList.SelectedItem.ToString = "Line Move Probe Mill Baxis" Then
				' The Baxis line label reads "Line Move Probe Mill Baxis", unlike the setup line
				' labels that end in "Probe".
				lblMillSection.Text = MillProbeSectionActual(41)
				MillProbeCount = 41
				txtMillSections.Text = MillProbeSectionNumber(41)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line OD Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(42)
				MillProbeCount = 42
				txtMillSections.Text = MillProbeSectionNumber(42)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line OD Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(43)
				MillProbeCount = 43
				txtMillSections.Text = MillProbeSectionNumber(43)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Face Fixed Probe" Then
				lblMillSection.Text = MillProbeSectionActual(44)
				MillProbeCount = 44
				txtMillSections.Text = MillProbeSectionNumber(44)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Line Face Free Probe" Then
				lblMillSection.Text = MillProbeSectionActual(45)
				MillProbeCount = 45
				txtMillSections.Text = MillProbeSectionNumber(45)
			End If
			
			' From slot 46 onward, each probe toolpath type has one slot. There are no per-setup
			' variants.
			If MillSectionList.SelectedItem.ToString = "Probe Surface X Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(46)
				MillProbeCount = 46
				txtMillSections.Text = MillProbeSectionNumber(46)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Surface Y Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(47)
				MillProbeCount = 47
				txtMillSections.Text = MillProbeSectionNumber(47)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Surface Z Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(48)
				MillProbeCount = 48
				txtMillSections.Text = MillProbeSectionNumber(48)
			End If
			
			' Web X and Web Y take 49 and 50, right after the three surface toolpaths at 46 to 48.
			If MillSectionList.SelectedItem.ToString = "Probe Web X Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(49)
				MillProbeCount = 49
				txtMillSections.Text = MillProbeSectionNumber(49)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Web Y Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(50)
				MillProbeCount = 50
				txtMillSections.Text = MillProbeSectionNumber(50)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Pocket X Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(51)
				MillProbeCount = 51
				txtMillSections.Text = MillProbeSectionNumber(51)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Pocket Y Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(52)
				MillProbeCount = 52
				txtMillSections.Text = MillProbeSectionNumber(52)
			End If
			
			' Island Pocket X and Y take 53 and 54, after the plain pocket pair at 51 and 52.
			If MillSectionList.SelectedItem.ToString = "Probe Island Pocket X Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(53)
				MillProbeCount = 53
				txtMillSections.Text = MillProbeSectionNumber(53)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Island Pocket Y Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(54)
				MillProbeCount = 54
				txtMillSections.Text = MillProbeSectionNumber(54)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Boss Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(55)
				MillProbeCount = 55
				txtMillSections.Text = MillProbeSectionNumber(55)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Bore Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(56)
				MillProbeCount = 56
				txtMillSections.Text = MillProbeSectionNumber(56)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Island Bore Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(57)
				MillProbeCount = 57
				txtMillSections.Text = MillProbeSectionNumber(57)
			End If
			
			' These labels spell "3Point" with a digit, while the plane toolpath at 68 spells out
			' "Three Point". Each list item must match its own form.
			If MillSectionList.SelectedItem.ToString = "Probe 3Point Boss Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(58)
				MillProbeCount = 58
				txtMillSections.Text = MillProbeSectionNumber(58)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe 3Point Bore Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(59)
				MillProbeCount = 59
				txtMillSections.Text = MillProbeSectionNumber(59)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe 3Point Island Bore Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(60)
				MillProbeCount = 60
				txtMillSections.Text = MillProbeSectionNumber(60)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Angle Single Face Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(61)
				MillProbeCount = 61
				txtMillSections.Text = MillProbeSectionNumber(61)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Angle X Axis Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(62)
				MillProbeCount = 62
				txtMillSections.Text = MillProbeSectionNumber(62)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Angle Y Axis Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(63)
				MillProbeCount = 63
				txtMillSections.Text = MillProbeSectionNumber(63)
			End If
			
			' The fourth-axis angle toolpaths take 64 to 67: X, Y, then X with Z and Y with Z.
			If MillSectionList.SelectedItem.ToString = "Probe Angle 4th X Axis Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(64)
				MillProbeCount = 64
				txtMillSections.Text = MillProbeSectionNumber(64)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Angle 4th Y Axis Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(65)
				MillProbeCount = 65
				txtMillSections.Text = MillProbeSectionNumber(65)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Angle 4th X Axis Z Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(66)
				MillProbeCount = 66
				txtMillSections.Text = MillProbeSectionNumber(66)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Angle 4th Y Axis Z Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(67)
				MillProbeCount = 67
				txtMillSections.Text = MillProbeSectionNumber(67)
			End If
			
			If MillSectionList.SelectedItem.ToString = "Probe Three Point Plane Toolpath" Then
				lblMillSection.Text = MillProbeSectionActual(68)
				MillProbeCount = 68
				txtMillSections.Text = MillProbeSectionNumber(68)
			End If
			
			' This is the highest probe slot read here, 69. Both MillProbe arrays must reach this
			' index.
			If MillSectionList.SelectedItem.ToString = "Probe Error" Then
				lblMillSection.Text = MillProbeSectionActual(69)
				MillProbeCount = 69
				txtMillSections.Text = MillProbeSectionNumber(69)
			End If
			
		End If
	End Sub
End Class
