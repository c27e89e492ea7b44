' Reads, from the file named by PostName, the body text under each mill section header into the
' matching MillXxxSectionNumber arrays, and keeps a snapshot undo stack of up to 20 entries for
' each of two text boxes. InsertMillSections makes one pass over the file per header index, always
' through file number 1, and uses the shared Dummy and Section fields as scratch strings.
' StoreText and StoreMillText push the current box text before inserting Insertedtxt at the caret,
' so callers set Insertedtxt first. UndoText and UndoMillText then pop those snapshots in reverse
' order.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Caret position read just before an insert. The caret is then moved to this position plus the
	''' length of the inserted text.
	''' </summary>
	Dim InsertTextStartPoint As Integer
	''' <summary>
	''' Text that StoreText or StoreMillText puts in at the caret; callers fill it before the call.
	''' </summary>
	Dim Insertedtxt As String = ""
	
	
	' GET ALL THE MILL SECTION NUMBERS
	Public Sub InsertMillSections()
		Dim c As Integer
		Dim i As Integer
		Dim x As Short
		x = 0
		' Tool change headers use indexes 1 to 12. Each index gets its own pass from the top of
		' the file, so only the first line matching its header counts.
		i = 1
		Do 
			Dummy = ""
			' File number 1 is opened and closed within each pass. FileOpen fails if that number
			' is already open when this runs.
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				' The header must equal the whole line, including case and spacing. A header
				' absent from the file leaves Dummy empty.
				If Section = MillToolChangeSectionActual(i) Then
					c = 1
					' At most 30 body lines are read per header. If none of them ends the body,
					' the inner loop stops with Dummy still filled and nothing assigned, and the
					' outer scan goes on from that line looking for the header again.
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						' A body ends at a line that is exactly "*" or starts with ":S", "**", "*
						' " or "*-", or at the end of the file, which reads as "*". A line such as
						' "*X" is kept as body text.
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							' A header followed by "G0 X1", "G1 Y2" and then "*" gives "G0 X1" &
							' vbCrLf & "G1 Y2" & vbCrLf. A header followed directly by an end line
							' gives "None".
							MillToolChangeSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillToolChangeSectionNumber(i) = "None"
								Dummy = "None"
							End If
							' The jump leaves both loops at once, so the rest of the file is not
							' read for this index.
							GoTo lbl02
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl02: 
			FileClose(1)
			' Dummy is still empty here when the header never matched, so the entry becomes
			' "None", the same as an empty body.
			If Dummy = "" Then
				MillToolChangeSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 12
		' The same read repeats for each later category, and only the header array, result array
		' and top index change. The ranges are rapid moves 1 to 137, feed moves 1 to 36, rapid
		' drill 1 to 71, canned cycles 1 to 77, misc 1 to 11, sub spindle 1 to 23 and probe 1 to
		' 69.
		i = 1
		Do 
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = MillRapidMoveSectionActual(i) Then
					c = 1
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							MillRapidMoveSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillRapidMoveSectionNumber(i) = "None"
								Dummy = "None"
							End If
							GoTo lbl05
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl05: 
			FileClose(1)
			If Dummy = "" Then
				MillRapidMoveSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 137
		i = 1
		Do 
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = MillFeedMoveSectionActual(i) Then
					c = 1
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							MillFeedMoveSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillFeedMoveSectionNumber(i) = "None"
								Dummy = "None"
							End If
							GoTo lbl08
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl08: 
			FileClose(1)
			If Dummy = "" Then
				MillFeedMoveSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 36
		i = 1
		Do 
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = MillRapidDrillSectionActual(i) Then
					c = 1
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							MillRapidDrillSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillRapidDrillSectionNumber(i) = "None"
								Dummy = "None"
							End If
							GoTo lbl11
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl11: 
			FileClose(1)
			If Dummy = "" Then
				MillRapidDrillSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 71
		i = 1
		Do 
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = MillCannedCycleSectionActual(i) Then
					c = 1
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							MillCannedCycleSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillCannedCycleSectionNumber(i) = "None"
								Dummy = "None"
							End If
							GoTo lbl14
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl14: 
			FileClose(1)
			If Dummy = "" Then
				MillCannedCycleSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 77
		i = 1
		Do 
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = MillMiscSectionActual(i) Then
					c = 1
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							MillMiscSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillMiscSectionNumber(i) = "None"
								Dummy = "None"
							End If
							GoTo lbl17
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl17: 
			FileClose(1)
			If Dummy = "" Then
				MillMiscSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 11
		i = 1
		Do 
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = MillSubSpindleSectionActual(i) Then
					c = 1
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							MillSubSpindleSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillSubSpindleSectionNumber(i) = "None"
								Dummy = "None"
							End If
							GoTo lbl20
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl20: 
			FileClose(1)
			If Dummy = "" Then
				MillSubSpindleSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 23
		i = 1
		Do 
			Dummy = ""
			FileOpen(1, PostName, OpenMode.Input)
			Do While Not EOF(1)
				Section = LineInput(1)
				If Section = MillProbeSectionActual(i) Then
					c = 1
					Do 
						If EOF(1) Then Section = "*" Else Section = LineInput(1)
						If Section = "*" Or Microsoft.VisualBasic.Left(Section, 2) = ":S" Or Microsoft.VisualBasic.Left(Section, 2) = "**" Or Microsoft.VisualBasic.Left(Section, 2) = "* " Or Microsoft.VisualBasic.Left(Section, 2) = "*-" Then
							MillProbeSectionNumber(i) = Dummy
							If Dummy = "" Then
								MillProbeSectionNumber(i) = "None"
								Dummy = "None"
							End If
							GoTo lbl23
						Else
							Section = Section & vbCrLf
							Dummy = Dummy & Section
						End If
						c = c + 1
					Loop While c <= 30
				End If
			Loop 
lbl23: 
			FileClose(1)
			If Dummy = "" Then
				MillProbeSectionNumber(i) = "None"
			End If
			i = i + 1
		Loop While i <= 69
	End Sub
	
	
	Public Sub StoreText()
		Dim i As Integer = 1
		' The snapshot goes in the first empty slot of UndoList 1 to 20. When all 20 are full, no
		' snapshot is kept, but the insert still happens. A snapshot of empty text leaves its slot
		' looking free, so the next call writes over it.
		Do While i <= 20
			If UndoList(i) = "" Then
				UndoList(i) = txtWindow.Text
				Exit Do
			End If
			i = i + 1
		Loop 
		' Insertedtxt goes in at the selection start, and any selected text is kept. The caret then
		' stands after it, so the next tag follows.
		InsertTextStartPoint = txtWindow.SelectionStart
		' SelectionStart lies between 0 and the text length, so Insert gets a valid index. An
		' empty Insertedtxt changes nothing in the text, but a snapshot is still taken.
		txtWindow.Text = txtWindow.Text.Insert(InsertTextStartPoint, Insertedtxt)
		txtWindow.SelectionStart = InsertTextStartPoint + Len(Insertedtxt)
		' Emptied, so the buttons that append after StoreText add no tag of an earlier click.
		Insertedtxt = ""
	End Sub
	
	
	Public Sub UndoText()
		Dim i As Integer
		Dim x As Integer
		x = 0
		i = 1
		' This first pass sorts the stack into three cases. x stays 0 if slot 1 is empty, so there
		' is nothing to undo. It becomes 1 when the filled run ends before slot 20, and 20 only
		' when slots 1 to 20 are all filled.
		Do While i <= 20
			If UndoList(i) <> "" Then
				x = 1
				If i = 20 Then x = 20
			End If
			If UndoList(i) = "" Then
				Exit Do
			End If
			i = i + 1
		Loop 
		' Restores the most recent snapshot. With slots 1 to 3 filled, slot 4 is the first empty
		' one, so slot 3 goes back into txtWindow and is cleared. Slot 1 is always filled when x
		' is 1, so i - 1 is never 0.
		If x = 1 Then
			i = 1
			Do While i <= 20
				If UndoList(i) = "" Then
					txtWindow.Text = UndoList(i - 1)
					UndoList(i - 1) = ""
					Exit Do
				End If
				i = i + 1
			Loop 
		End If
		' With every slot full there is no empty slot to find, so slot 20 is restored directly.
		If x = 20 Then
			txtWindow.Text = UndoList(20)
			UndoList(20) = ""
		End If
	End Sub
	
	
	''' <summary>
	''' Performs the same push and insert as StoreText, using txtMillSections and UndoMillList.
	''' </summary>
	Public Sub StoreMillText()
		Dim i As Integer = 1
		Do While i <= 20
			If UndoMillList(i) = "" Then
				UndoMillList(i) = txtMillSections.Text
				Exit Do
			End If
			i = i + 1
		Loop 
		' Insertedtxt is not emptied here, unlike in StoreText, so it keeps its text until it is
		' next set or cleared.
		InsertTextStartPoint = txtMillSections.SelectionStart
		txtMillSections.Text = txtMillSections.Text.Insert(InsertTextStartPoint, Insertedtxt)
		txtMillSections.SelectionStart = InsertTextStartPoint + Len(Insertedtxt)
	End Sub
	
	
	''' <summary>
	''' Uses the same three cases as UndoText, applied to UndoMillList and txtMillSections. The two
	''' stacks are separate, so undoing one box never touches the other.
	''' </summary>
	Public Sub UndoMillText()
		Dim i As Integer
		Dim x As Integer
		x = 0
		i = 1
		Do While i <= 20
			If UndoMillList(i) <> "" Then
				x = 1
				If i = 20 Then x = 20
			End If
			If UndoMillList(i) = "" Then
				Exit Do
			End If
			i = i + 1
		Loop 
		If x = 1 Then
			i = 1
			Do While i <= 20
				If UndoMillList(i) = "" Then
					txtMillSections.Text = UndoMillList(i - 1)
					UndoMillList(i - 1) = ""
					Exit Do
				End If
				i = i + 1
			Loop 
		End If
		If x = 20 Then
			txtMillSections.Text = UndoMillList(20)
			UndoMillList(20) = ""
		End If
	End Sub
	
End Class
