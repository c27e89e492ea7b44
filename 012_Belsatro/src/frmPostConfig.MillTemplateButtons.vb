Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System

Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each turning button appends a tag to txtWindow: "&lt;G:nn&gt;" when optModal is checked and
    ''' "&lt;G!:nn&gt;" when optNoneModal is. StoreText runs before the append so it sees the text
    ''' as it was. The two options are tested separately, so with neither checked the click does
    ''' nothing.
    ''' </summary>
    Private Sub cmdG74FaceRoughC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG74FaceRoughC.Click
        ' With optModal checked and txtWindow holding "N10 ", this block leaves "N10 <G:74>".
        ' AppendText writes at the end of the text, not at the caret, so a tag cannot be placed in
        ' the middle of existing text from this button.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:74>")
        End If
        ' This is a separate If, not an ElseIf. If both options were ever checked together,
        ' StoreText would run twice and both "<G:74>" and "<G!:74>" would be appended, in that
        ' order.
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:74>")
        End If
    End Sub
    ''' <summary>
    ''' Appends the same G74 tag as the face-roughing button.
    ''' </summary>
    Private Sub cmdG74DrillingAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG74DrillingAB.Click
        ' The tag text and the branch layout are identical to cmdG74FaceRoughC. A change to one
        ' button's tag has to be copied here by hand to keep the two producing the same output.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:74>")
        End If
        ' The non-modal form differs only by the "!" between the letter and the colon: "<G!:74>"
        ' against "<G:74>".
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:74>")
        End If
    End Sub
    ''' <summary>
    ''' Same tag as cmdG76CannedThreadAB.
    ''' </summary>
    Private Sub cmdG76DrillingC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG76DrillingC.Click
        ' Appends "<G:76>", the same string cmdG76CannedThreadAB produces, so the two buttons add
        ' the same thing to txtWindow.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:76>")
        End If
        ' The non-modal branch calls StoreText again on its own, so each branch does its own
        ' store-then-append, whichever option is checked.
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:76>")
        End If
    End Sub
    ''' <summary>
    ''' Handler for cmdG76CannedThreadAB. It emits G76 in modal or non-modal form, and calls
    ''' StoreText first in whichever branch runs.
    ''' </summary>
    Private Sub cmdG76CannedThreadAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG76CannedThreadAB.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:76>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:76>")
        End If
    End Sub

    ''' <summary>
    ''' Same tag as cmdG78SemiAutothreadB.
    ''' </summary>
    Private Sub cmdG78CannedThreadC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG78CannedThreadC.Click
        ' The modal branch adds "<G:78>". cmdG78B_Click carries an identical pair of branches.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:78>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:78>")
        End If
    End Sub

    ''' <summary>
    ''' Appends "&lt;G:90&gt;" or "&lt;G!:90&gt;". The combined cmdG90G91BC button emits the word
    ''' tag ABSINC instead of a number.
    ''' </summary>
    Private Sub cmdG90BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG90BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:90>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:90>")
        End If
    End Sub
    ''' <summary>
    ''' Counterpart of cmdG90BC that appends "&lt;G:91&gt;" or "&lt;G!:91&gt;" by the same
    ''' two-branch test.
    ''' </summary>
    Private Sub cmdG91BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG91BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:91>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:91>")
        End If
    End Sub
    ''' <summary>
    ''' One tag covering G90 and G91 together, rather than a fixed code.
    ''' </summary>
    Private Sub cmdG90G91BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG90G91BC.Click
        ' The same ABSINC tag is produced on the mill side by cmdG90G91Mill, which sets it into
        ' Insertedtxt instead of appending it to txtWindow.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:ABSINC>")
        End If
        ' Example: with optNoneModal checked and txtWindow holding "G0 ", the result is "G0
        ' <G!:ABSINC>".
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:ABSINC>")
        End If
    End Sub

    ''' <summary>
    ''' Appends "&lt;G:92&gt;" or "&lt;G!:92&gt;". The mill tab's cmdG92Mill sets the same two
    ''' strings into Insertedtxt.
    ''' </summary>
    Private Sub cmdG92SemiAutothreadA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG92SemiAutothreadA.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:92>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:92>")
        End If
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, ties this to cmdG21SemiAutothreadC.
    ''' </summary>
    Private Sub cmdG21SemiAutothreadBC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG21SemiAutothreadC.Click
        ' Emits the G21 tags. cmdG21Mill on the mill tab uses the same "<G:21>" and "<G!:21>"
        ' strings.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:21>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:21>")
        End If
    End Sub
    ''' <summary>
    ''' Bound by Handles to cmdG78SemiAutothreadB, and gives the same tag as cmdG78CannedThreadC.
    ''' </summary>
    Private Sub cmdG78B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG78SemiAutothreadB.Click
        ' The modal branch appends "<G:78>" after StoreText, exactly as cmdG78CannedThreadC does.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:78>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:78>")
        End If
    End Sub
    ''' <summary>
    ''' Appends "&lt;G:96&gt;" or "&lt;G!:96&gt;". cmdG96G97ABC gives the SPEED_TYPE word tag
    ''' instead of the number.
    ''' </summary>
    Private Sub cmdG96ABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG96ABC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:96>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:96>")
        End If
    End Sub
    ''' <summary>
    ''' G97 counterpart of cmdG96ABC, with the same store-then-append order in each branch.
    ''' </summary>
    Private Sub cmdG97ABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG97ABC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:97>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:97>")
        End If
    End Sub
    ''' <summary>
    ''' One tag covering G96 and G97 together.
    ''' </summary>
    Private Sub cmdG96G97ABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG96G97ABC.Click
        ' Example: with optNoneModal checked and txtWindow empty, the box ends as
        ' "<G!:SPEED_TYPE>".
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:SPEED_TYPE>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:SPEED_TYPE>")
        End If
    End Sub
    ''' <summary>
    ''' Shares the FEED_TYPE tag with cmdG94G95BC and with both mill feed-type buttons.
    ''' </summary>
    Private Sub cmdG98G99A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98G99A.Click
        ' The tag text is written out literally in each handler. Renaming FEED_TYPE therefore
        ' means editing this handler, cmdG94G95BC, cmdG98G99Mill and cmdG94G95Mill together.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:FEED_TYPE>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:FEED_TYPE>")
        End If
    End Sub
    ''' <summary>
    ''' Produces the same FEED_TYPE strings as cmdG98G99A, through the same store-then-append steps.
    ''' </summary>
    Private Sub cmdG94G95BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94G95BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:FEED_TYPE>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:FEED_TYPE>")
        End If
    End Sub
    ''' <summary>
    ''' Appends "&lt;G:98&gt;" or "&lt;G!:98&gt;", the numbered form beside the FEED_TYPE word tag.
    ''' </summary>
    Private Sub cmdG98A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98A.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:98>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:98>")
        End If
    End Sub
    ''' <summary>
    ''' Appends "&lt;G:99&gt;" or "&lt;G!:99&gt;" after StoreText.
    ''' </summary>
    Private Sub cmdG99A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG99A.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:99>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:99>")
        End If
    End Sub
    ''' <summary>
    ''' Appends "&lt;G:94&gt;" or "&lt;G!:94&gt;". The mill tab's cmdG94Mill uses the same two
    ''' strings.
    ''' </summary>
    Private Sub cmdG94BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:94>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:94>")
        End If
    End Sub
    ''' <summary>
    ''' Appends "&lt;G:95&gt;" or "&lt;G!:95&gt;", the last of the numbered feed-mode buttons on the
    ''' turning side.
    ''' </summary>
    Private Sub cmdG95BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG95BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:95>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:95>")
        End If
    End Sub

    Private Sub cmdCodeClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCodeClear.Click
        ' StoreText is called while the old content is still in the box. Placing it after the
        ' assignment would leave it seeing an empty box.
        StoreText()
        ' The box is emptied outright. No tag is appended, and neither option is consulted, so
        ' clearing works whichever option is checked.
        txtWindow.Text = ""
    End Sub
	
	''' <summary>
	''' Tab indexes are fixed: 14 is turning and 15 is milling, and any other tab does nothing.
	''' Moving or inserting tabs ahead of these changes which of UndoText and UndoMillText runs.
	''' </summary>
	Private Sub Undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Undo.Click
		' SelectedIndex is zero-based, so 14 is the fifteenth tab page and 15 the sixteenth. With
		' no page selected SelectedIndex is -1, and neither branch runs.
		If (TabControl.SelectedIndex = 14) Then
			UndoText()
		End If
		' One index cannot equal both 14 and 15, so at most one undo routine runs per click, even
		' though the tests are not chained with ElseIf.
		If (TabControl.SelectedIndex = 15) Then
			UndoMillText()
		End If
	End Sub
	
	''' <summary>
	''' Writes txtWindow into the slot at the category's current count, replacing what was there.
	''' The count is not advanced here. WhichSectionCatagory must match one of these strings
	''' exactly, otherwise nothing is saved.
	''' </summary>
	Private Sub cmdSaveTurnSection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveTurnSection.Click
		' Example: with WhichSectionCatagory = "TurnMisc" and TurnMiscCount = 3, only
		' TurnMiscSectionNumber(3) is replaced by txtWindow.Text. Saving again without changing
		' the count overwrites that same slot.
		If WhichSectionCatagory = "TurnStartProgram" Then
			' The count indexes the array directly, so it has to lie within the array's bounds for
			' the write to succeed.
			TurnStartProgramSectionNumber(TurnStartProgramCount) = txtWindow.Text
		End If
		If WhichSectionCatagory = "TurnToolChange" Then
			' Each category pairs one array with its own count variable. A new category needs its
			' own If here, naming both the array and the matching count.
			TurnToolChangeSectionNumber(TurnToolChangeCount) = txtWindow.Text
		End If
		If WhichSectionCatagory = "TurnMisc" Then
			TurnMiscSectionNumber(TurnMiscCount) = txtWindow.Text
		End If
		If WhichSectionCatagory = "TurnRapidMove" Then
			TurnRapidMoveSectionNumber(TurnRapidMoveCount) = txtWindow.Text
		End If
		If WhichSectionCatagory = "TurnFeedMove" Then
			TurnFeedMoveSectionNumber(TurnFeedMoveCount) = txtWindow.Text
		End If
		' The literals are all distinct, so any value of WhichSectionCatagory matches at most one
		' of these blocks, and one slot or none is written per click.
		If WhichSectionCatagory = "TurnSystemCycle" Then
			TurnSystemCycleSectionNumber(TurnSystemCycleCount) = txtWindow.Text
		End If
		If WhichSectionCatagory = "TurnCannedCycle" Then
			' The text is copied as a whole string, tags included, with no parsing or trimming of
			' what the user built in txtWindow.
			TurnCannedCycleSectionNumber(TurnCannedCycleCount) = txtWindow.Text
		End If
	End Sub
	
	''' <summary>
	''' Mill buttons work differently from the turning ones. They only set Insertedtxt and then call
	''' StoreMillText, and never write txtMillSections here. Insertedtxt is a field, so with neither
	''' option checked it keeps the previous tag and StoreMillText still runs with it.
	''' </summary>
	Private Sub cmdG04Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG04Mill.Click
		' Example: with optModalMill checked, Insertedtxt becomes "<G:04>" before StoreMillText
		' runs. With optNoneModalMill checked it becomes "<G!:04>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:04>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:04>"
		End If
		' The call sits outside both Ifs, so it is reached on every click of this button,
		' whichever option is set.
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:00&gt;" or "&lt;G!:00&gt;" into Insertedtxt and then hands over to
	''' StoreMillText.
	''' </summary>
	Private Sub cmdG00Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG00Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:00>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:00>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:01&gt;" or "&lt;G!:01&gt;". The pattern is the same as the other numbered G
	''' buttons on the mill tab.
	''' </summary>
	Private Sub cmdG01Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG01Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:01>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:01>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' One tag covering both arc directions, G02 and G03.
	''' </summary>
	Private Sub cmdG02G03Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG02G03Mill.Click
		' Example: with optModalMill checked, Insertedtxt is "<G:ARC_DIR>". The non-modal form is
		' "<G!:ARC_DIR>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:ARC_DIR>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:ARC_DIR>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' G17, G18 and G19 each set their own numbered tag. This group has no combined word tag.
	''' </summary>
	Private Sub cmdG17Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG17Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:17>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:17>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:18&gt;" or "&lt;G!:18&gt;" and passes it on through StoreMillText.
	''' </summary>
	Private Sub cmdG18Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG18Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:18>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:18>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:19&gt;" or "&lt;G!:19&gt;", the last of the three numbered plane buttons.
	''' </summary>
	Private Sub cmdG19Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG19Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:19>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:19>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' cmdG20G21Mill and cmdG70G71Mill both give the ENGMET tag.
	''' </summary>
	Private Sub cmdG20G21Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG20G21Mill.Click
		' The ENGMET tag text is repeated literally in cmdG70G71Mill, so both handlers must change
		' together to stay alike.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:ENGMET>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:ENGMET>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' The numbered G20 form, beside the ENGMET word tag of cmdG20G21Mill.
	''' </summary>
	Private Sub cmdG20Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG20Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:20>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:20>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:21&gt;" or "&lt;G!:21&gt;", matching the strings of the turning tab's
	''' cmdG21SemiAutothreadC button.
	''' </summary>
	Private Sub cmdG21Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG21Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:21>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:21>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:28&gt;" or "&lt;G!:28&gt;" before StoreMillText.
	''' </summary>
	Private Sub cmdG28Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG28Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:28>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:28>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:30&gt;" or "&lt;G!:30&gt;" before StoreMillText.
	''' </summary>
	Private Sub cmdG30Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG30Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:30>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:30>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:40&gt;" or "&lt;G!:40&gt;". G41 and G42 follow, then the combined COMP tag.
	''' </summary>
	Private Sub cmdG40Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG40Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:40>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:40>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:41&gt;" or "&lt;G!:41&gt;".
	''' </summary>
	Private Sub cmdG41Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG41Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:41>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:41>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:42&gt;" or "&lt;G!:42&gt;".
	''' </summary>
	Private Sub cmdG42Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG42Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:42>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:42>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Word tag COMP in place of a number: "&lt;G:COMP&gt;" or "&lt;G!:COMP&gt;".
	''' </summary>
	Private Sub cmdG41G42Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG41G42Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:COMP>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:COMP>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:43&gt;" or "&lt;G!:43&gt;". G49 follows with the same pattern.
	''' </summary>
	Private Sub cmdG43Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG43Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:43>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:43>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:49&gt;" or "&lt;G!:49&gt;" before StoreMillText.
	''' </summary>
	Private Sub cmdG49Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG49Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:49>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:49>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:52&gt;" or "&lt;G!:52&gt;".
	''' </summary>
	Private Sub cmdG52Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG52Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:52>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:52>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' G54 to G59 each have a numbered button, and cmdG54G59Mill gives the word tag work_coord.
	''' </summary>
	Private Sub cmdG54Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG54Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:54>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:54>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:55&gt;" or "&lt;G!:55&gt;".
	''' </summary>
	Private Sub cmdG55Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG55Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:55>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:55>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:56&gt;" or "&lt;G!:56&gt;".
	''' </summary>
	Private Sub cmdG56Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG56Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:56>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:56>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Same ENGMET tag as cmdG20G21Mill.
	''' </summary>
	Private Sub cmdG70G71Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG70G71Mill.Click
		' Produces exactly the same strings as cmdG20G21Mill, so either button yields "<G:ENGMET>"
		' under the modal option.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:ENGMET>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:ENGMET>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' The numbered G70 form, beside the ENGMET tag of cmdG70G71Mill.
	''' </summary>
	Private Sub cmdG70Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG70Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:70>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:70>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:71&gt;" or "&lt;G!:71&gt;".
	''' </summary>
	Private Sub cmdG71Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG71Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:71>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:71>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' FEED_TYPE on the mill side. It sets the same strings the turning FEED_TYPE buttons append.
	''' </summary>
	Private Sub cmdG98G99Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98G99Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:FEED_TYPE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:FEED_TYPE>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Produces the identical FEED_TYPE strings as cmdG98G99Mill.
	''' </summary>
	Private Sub cmdG94G95Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94G95Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:FEED_TYPE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:FEED_TYPE>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:98&gt;" or "&lt;G!:98&gt;", the numbered form beside the FEED_TYPE word tag.
	''' </summary>
	Private Sub cmdG98Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:98>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:98>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:94&gt;" or "&lt;G!:94&gt;".
	''' </summary>
	Private Sub cmdG94Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:94>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:94>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:99&gt;" or "&lt;G!:99&gt;".
	''' </summary>
	Private Sub cmdG99Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG99Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:99>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:99>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:95&gt;" or "&lt;G!:95&gt;".
	''' </summary>
	Private Sub cmdG95Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG95Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:95>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:95>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:92&gt;" or "&lt;G!:92&gt;", the same strings as cmdG92SemiAutothreadA on the
	''' turning tab.
	''' </summary>
	Private Sub cmdG92Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG92Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:92>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:92>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;G:50&gt;" or "&lt;G!:50&gt;" before StoreMillText.
	''' </summary>
	Private Sub cmdG50Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG50Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:50>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:50>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Same slot-overwrite rule as the turning save, but reads txtMillSections. "MillProbing" maps
	''' to the MillProbe array and count.
	''' </summary>
	Private Sub cmdSaveMillSections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveMillSections.Click
		' Example: with WhichSectionCatagory = "MillMisc" and MillMiscCount = 2,
		' MillMiscSectionNumber(2) takes txtMillSections.Text, and the count is left unchanged.
		If WhichSectionCatagory = "MillToolChange" Then
			' As on the turning side, the count has to be within the array's bounds for this write
			' to succeed.
			MillToolChangeSectionNumber(MillToolChangeCount) = txtMillSections.Text
		End If
		If WhichSectionCatagory = "MillMisc" Then
			MillMiscSectionNumber(MillMiscCount) = txtMillSections.Text
		End If
		If WhichSectionCatagory = "MillRapidMove" Then
			MillRapidMoveSectionNumber(MillRapidMoveCount) = txtMillSections.Text
		End If
		If WhichSectionCatagory = "MillFeedMove" Then
			MillFeedMoveSectionNumber(MillFeedMoveCount) = txtMillSections.Text
		End If
		' The mill list has no start-program category. Its literals are distinct from the turning
		' ones, so a turning category string saves nothing here.
		If WhichSectionCatagory = "MillCannedCycle" Then
			MillCannedCycleSectionNumber(MillCannedCycleCount) = txtMillSections.Text
		End If
		If WhichSectionCatagory = "MillRapidDrill" Then
			MillRapidDrillSectionNumber(MillRapidDrillCount) = txtMillSections.Text
		End If
		If WhichSectionCatagory = "MillSubSpindle" Then
			MillSubSpindleSectionNumber(MillSubSpindleCount) = txtMillSections.Text
		End If
		' The category string is "MillProbing", but the array and count use the shorter MillProbe
		' name, so search for both spellings when tracing this category.
		If WhichSectionCatagory = "MillProbing" Then
			MillProbeSectionNumber(MillProbeCount) = txtMillSections.Text
		End If
	End Sub
	
	''' <summary>
	''' StoreMillText runs before the clear, while Insertedtxt still holds the last tag set by any
	''' mill button.
	''' </summary>
	Private Sub cmdClearMillText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearMillText.Click
		StoreMillText()
		' The box is emptied directly. Insertedtxt is not reset, so the next mill button still
		' overwrites it before its own StoreMillText call.
		txtMillSections.Text = ""
	End Sub
	
	''' <summary>
	''' Both options give the same tag, but one of them must still be checked for Insertedtxt to
	''' change.
	''' </summary>
	Private Sub cmdBlankLineMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBlankLineMill.Click
		' The blank-line tag has no "!" form. Both branches assign the identical "<BLANK>" string.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<BLANK>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<BLANK>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' M codes use the same layout as the G buttons, with M as the letter: "&lt;M:00&gt;" modal,
	''' "&lt;M!:00&gt;" non-modal.
	''' </summary>
	Private Sub cmdM00Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM00Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:00>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:00>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:01&gt;" or "&lt;M!:01&gt;".
	''' </summary>
	Private Sub cmdM01Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM01Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:01>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:01>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:02&gt;" or "&lt;M!:02&gt;".
	''' </summary>
	Private Sub cmdM02Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM02Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:02>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:02>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:03&gt;" or "&lt;M!:03&gt;". The combined SPINDLE_DIR button covers this code
	''' with M04.
	''' </summary>
	Private Sub cmdM03Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM03Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:03>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:03>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:04&gt;" or "&lt;M!:04&gt;".
	''' </summary>
	Private Sub cmdM04Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM04Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:04>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:04>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:05&gt;" or "&lt;M!:05&gt;".
	''' </summary>
	Private Sub cmdM05Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM05Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:05>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:05>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:06&gt;" or "&lt;M!:06&gt;" before StoreMillText.
	''' </summary>
	Private Sub cmdM06Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM06Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:06>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:06>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:07&gt;" or "&lt;M!:07&gt;". M07 to M09 are also covered together by the
	''' COOLANT_TYPE tag.
	''' </summary>
	Private Sub cmdM07Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM07Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:07>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:07>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:08&gt;" or "&lt;M!:08&gt;".
	''' </summary>
	Private Sub cmdM08Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM08Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:08>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:08>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:09&gt;" or "&lt;M!:09&gt;".
	''' </summary>
	Private Sub cmdM09Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM09Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:09>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:09>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:13&gt;" or "&lt;M!:13&gt;". SPINDLE_COOLANT covers this code with M14.
	''' </summary>
	Private Sub cmdM13Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM13Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:13>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:13>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:14&gt;" or "&lt;M!:14&gt;".
	''' </summary>
	Private Sub cmdM14Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM14Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:14>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:14>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:19&gt;" or "&lt;M!:19&gt;".
	''' </summary>
	Private Sub cmdM19Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM19Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:19>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:19>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:30&gt;" or "&lt;M!:30&gt;".
	''' </summary>
	Private Sub cmdM30Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM30Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:30>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:30>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:98&gt;" or "&lt;M!:98&gt;".
	''' </summary>
	Private Sub cmdM98Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM98Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:98>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:98>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Sets "&lt;M:99&gt;" or "&lt;M!:99&gt;".
	''' </summary>
	Private Sub cmdM99Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM99Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:99>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:99>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Pair tags for spindle direction, coolant and spindle-with-coolant follow the same pattern as
	''' ARC_DIR.
	''' </summary>
	Private Sub cmdM03M04Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM03M04Mill.Click
		' Example: with optModalMill checked, Insertedtxt is "<M:SPINDLE_DIR>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:SPINDLE_DIR>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:SPINDLE_DIR>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' One word tag for the three coolant codes: "&lt;M:COOLANT_TYPE&gt;" or
	''' "&lt;M!:COOLANT_TYPE&gt;".
	''' </summary>
	Private Sub cmdM07M08M09Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM07M08M09Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:COOLANT_TYPE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:COOLANT_TYPE>"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Word tag SPINDLE_COOLANT for the M13/M14 pair.
	''' </summary>
	Private Sub cmdM13M14Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM13M14Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:SPINDLE_COOLANT>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:SPINDLE_COOLANT>"
		End If
		StoreMillText()
	End Sub
	
	''' <summary>
	''' txtCodeMill is inserted exactly as typed, so an empty box gives "&lt;G:&gt;".
	''' </summary>
	Private Sub cmdMiscGCodeMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMiscGCodeMill.Click
		If (optModalMill.Checked = True) Then
			' Example: txtCodeMill holding "12" gives "<G:12>". The text is concatenated
			' unchanged, so a typed "G12" becomes "<G:G12>", and spaces are kept too.
			Insertedtxt = "<G:" & txtCodeMill.Text & ">"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:" & txtCodeMill.Text & ">"
		End If
		StoreMillText()
	End Sub
	''' <summary>
	''' Same as the G version with an M prefix, reading the same txtCodeMill box.
	''' </summary>
	Private Sub cmdMiscMCodeMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMiscMCodeMill.Click
		If (optModalMill.Checked = True) Then
			' Example: txtCodeMill holding "50" gives "<M:50>" under the modal option and
			' "<M!:50>" under the non-modal one.
			Insertedtxt = "<M:" & txtCodeMill.Text & ">"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:" & txtCodeMill.Text & ">"
		End If
		StoreMillText()
	End Sub
	' The other Mill Sections buttons: each inserts what the same caption inserts on the Turn Sections tab,
	' or, for a mill-only caption, the mill code table's tag.
	Private Sub cmdTemplateCommandMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTemplateCommandMill.Click
		' Insertedtxt is assigned without testing either option, so these template buttons produce
		' the same text whether modal or non-modal is selected.
		Insertedtxt = ":T:"
		StoreMillText()
	End Sub
	Private Sub cmdSeqNumberMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSeqNumberMill.Click
		' Sets the sequence-number tag "<N>", which has no "!" form.
		Insertedtxt = "<N>"
		StoreMillText()
	End Sub
	Private Sub cmdEOLMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEOLMill.Click
		' The vbCrLf after "<EOL>" ends the line inside the inserted text, so the next inserted
		' piece starts on a new line.
		Insertedtxt = "<EOL>" & vbCrLf
		StoreMillText()
	End Sub
	Private Sub cmdPercentMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPercentMill.Click
		' A bare "%" with no tag brackets, passed on as plain text.
		Insertedtxt = "%"
		StoreMillText()
	End Sub
	Private Sub cmdOProgramNumberMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOProgramNumberMill.Click
		' Chr(34) is the double-quote character, so Insertedtxt holds O<"%4LT":program_number>
		' with the quotes as part of the text.
		Insertedtxt = "O<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>"
		StoreMillText()
	End Sub
	Private Sub cmdColonProgramNumberMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColonProgramNumberMill.Click
		' Same quoted format and variable as the O form, with "<COLON>" in place of the leading
		' letter O.
		Insertedtxt = "<COLON>" & "<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>"
		StoreMillText()
	End Sub
	Private Sub cmdSubRoutineNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubRoutineNumber.Click
		' The tag body is an expression that adds CURRENT_MACRO_NUMBER to program_number, inside
		' the same quoted format as the program number button.
		Insertedtxt = "O<" & Chr(34) & "%4LT" & Chr(34) & ":(program_number+CURRENT_MACRO_NUMBER)>"
		StoreMillText()
	End Sub
	Private Sub cmdColonSubRoutineNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColonSubRoutineNumber.Click
		' The <COLON> variant of the subroutine-number text, built the same way as
		' cmdColonProgramNumberMill.
		Insertedtxt = "<COLON>" & "<" & Chr(34) & "%4LT" & Chr(34) & ":(program_number+CURRENT_MACRO_NUMBER)>"
		StoreMillText()
	End Sub
	Private Sub cmdProgramNameMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProgramNameMill.Click
		' Fixed tag "<PROGRAM_NAME>". The name-style buttons that follow each set a single tag
		' with no modal variant.
		Insertedtxt = "<PROGRAM_NAME>"
		StoreMillText()
	End Sub
	Private Sub cmdPartNameMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartNameMill.Click
		' Sets "<S_PART_NAME>" whatever option is checked.
		Insertedtxt = "<S_PART_NAME>"
		StoreMillText()
	End Sub
	Private Sub cmdPartNumberMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartNumberMill.Click
		' Sets "<S_PART_NUMBER>".
		Insertedtxt = "<S_PART_NUMBER>"
		StoreMillText()
	End Sub
	Private Sub cmdProgrammerMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProgrammerMill.Click
		' Sets "<S_PROGRAMMER>".
		Insertedtxt = "<S_PROGRAMMER>"
		StoreMillText()
	End Sub
	Private Sub cmdCustomerNameMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerNameMill.Click
		' Sets "<S_CUSTOMER_NAME>".
		Insertedtxt = "<S_CUSTOMER_NAME>"
		StoreMillText()
	End Sub
	Private Sub cmdDateMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDateMill.Click
		' Sets "<S_DATE>".
		Insertedtxt = "<S_DATE>"
		StoreMillText()
	End Sub
	Private Sub cmdOperationNumberMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOperationNumberMill.Click
		' Sets "<S_OPERATION_NUMBER>".
		Insertedtxt = "<S_OPERATION_NUMBER>"
		StoreMillText()
	End Sub
	Private Sub cmdToolSeqMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToolSeqMill.Click
		' Builds T<"%2LT":TOOL>, the same quoted-format pattern as the program number with a
		' different format string and the TOOL variable.
		Insertedtxt = "T<" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>"
		StoreMillText()
	End Sub
	Private Sub cmdDMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDMill.Click
		' Sets "<COMP_NUMBER>" unconditionally.
		Insertedtxt = "<COMP_NUMBER>"
		StoreMillText()
	End Sub
	Private Sub cmdHMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHMill.Click
		' The leading space separates the H word from whatever precedes it. The format part is a
		' bare "%" with no quoted string.
		Insertedtxt = " H<%:TOOL>"
		StoreMillText()
	End Sub
	Private Sub cmdLMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLMill.Click
		' The tag body subtracts 1 and SKIP_1ST_HIT from NUM_HITS, so the count expression is
		' carried inside the text.
		Insertedtxt = " L<%:((NUM_HITS-1)-SKIP_1ST_HIT)>"
		StoreMillText()
	End Sub
	Private Sub cmdPMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPMill.Click
		' No leading space here, unlike the H, L and Q buttons, so "P<%:dwell>" joins directly
		' onto the preceding text.
		Insertedtxt = "P<%:dwell>"
		StoreMillText()
	End Sub
	Private Sub cmdQShiftMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQShiftMill.Click
		' Uses "#" rather than "%" before the colon, with a leading space like H and L.
		Insertedtxt = " Q<#:shift>"
		StoreMillText()
	End Sub
	Private Sub cmdX0Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdX0Mill.Click
		' A literal " X0" with no tag brackets, inserted as plain text. Y0 and Z0 follow the same
		' form.
		Insertedtxt = " X0"
		StoreMillText()
	End Sub
	Private Sub cmdY0Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdY0Mill.Click
		' Inserts the literal " Y0", leading space included.
		Insertedtxt = " Y0"
		StoreMillText()
	End Sub
	Private Sub cmdZ0Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZ0Mill.Click
		' Inserts the literal " Z0", leading space included.
		Insertedtxt = " Z0"
		StoreMillText()
	End Sub
	Private Sub cmdRotaryAMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotaryAMill.Click
		' The A, B and C rotary buttons share the quoted "#3.3N" format and differ only in the
		' axis letter and the angle variable.
		Insertedtxt = " A<" & Chr(34) & "#3.3N" & Chr(34) & ":ROTATE_ANGLE_X>"
		StoreMillText()
	End Sub
	Private Sub cmdRotaryBMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotaryBMill.Click
		' Builds B<"#3.3N":ROTATE_ANGLE_Y>, with a leading space.
		Insertedtxt = " B<" & Chr(34) & "#3.3N" & Chr(34) & ":ROTATE_ANGLE_Y>"
		StoreMillText()
	End Sub
	Private Sub cmdRotaryCMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotaryCMill.Click
		' Builds C<"#3.3N":ROTATE_ANGLE_Z>, with a leading space.
		Insertedtxt = " C<" & Chr(34) & "#3.3N" & Chr(34) & ":ROTATE_ANGLE_Z>"
		StoreMillText()
	End Sub
	Private Sub cmdOperationNameMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOperationNameMill.Click
		If (optModalMill.Checked = True) Then
			' For these name tags the non-modal "!" goes just before the closing bracket, as in
			' "<OPR_COMMENT!>", not after a letter as in the G and M tags.
			Insertedtxt = "<OPR_COMMENT>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<OPR_COMMENT!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdToolCommentMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdToolCommentMill.Click
		' Sets "<TOOL_COMMENT>" or "<TOOL_COMMENT!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<TOOL_COMMENT>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<TOOL_COMMENT!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdRevisionMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRevisionMill.Click
		' Sets "<S_REVISION>" or "<S_REVISION!>". These differ from the plain S_ buttons above,
		' which have no non-modal form.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<S_REVISION>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<S_REVISION!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdFirstToolMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirstToolMill.Click
		' Tool tags follow the G and M layout with T as the letter: "<T:FIRST_TOOL>" or
		' "<T!:FIRST_TOOL>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<T:FIRST_TOOL>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<T!:FIRST_TOOL>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdLastToolMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLastToolMill.Click
		' Sets "<T:LAST_TOOL>" or "<T!:LAST_TOOL>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<T:LAST_TOOL>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<T!:LAST_TOOL>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdNextToolMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNextToolMill.Click
		' Sets "<T:NEXT_TOOL>" or "<T!:NEXT_TOOL>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<T:NEXT_TOOL>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<T!:NEXT_TOOL>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdAMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAMill.Click
		' Single-letter address tags put the "!" before the bracket: "<A>" modal, "<A!>"
		' non-modal.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<A>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<A!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdBMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBMill.Click
		' Sets "<B>" or "<B!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<B>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<B!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdCMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCMill.Click
		' Sets "<C>" or "<C!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<C>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<C!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdFMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFMill.Click
		' Sets "<F>" or "<F!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<F>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<F!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdIMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIMill.Click
		' Sets "<I>" or "<I!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<I>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<I!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdJMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJMill.Click
		' Sets "<J>" or "<J!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<J>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<J!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdRMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRMill.Click
		' Sets "<R>" or "<R!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<R>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<R!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdSMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSMill.Click
		' Sets "<S>" or "<S!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<S>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<S!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdXMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXMill.Click
		' Sets "<X>" or "<X!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<X>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<X!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdYMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYMill.Click
		' Sets "<Y>" or "<Y!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<Y>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Y!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdZMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZMill.Click
		' Sets "<Z>" or "<Z!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<Z>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Z!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdTMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTMill.Click
		If (optModalMill.Checked = True) Then
			' Only the leading "<T>" becomes "<T!>" in the non-modal branch. The quoted-format
			' TOOL tag after it is the same in both.
			Insertedtxt = "<T><" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<T!><" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdFXMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFXMill.Click
		If (optModalMill.Checked = True) Then
			' Two-letter address tags follow the same layout: "<FX>" or "<FX!>".
			Insertedtxt = "<FX>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<FX!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdFYMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFYMill.Click
		If (optModalMill.Checked = True) Then
			' Sets "<FY>" or "<FY!>".
			Insertedtxt = "<FY>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<FY!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdFZMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFZMill.Click
		If (optModalMill.Checked = True) Then
			' Sets "<FZ>" or "<FZ!>".
			Insertedtxt = "<FZ>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<FZ!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdXOffsetMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXOffsetMill.Click
		' Sets "<X_OFFSET>" or "<X_OFFSET!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<X_OFFSET>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<X_OFFSET!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdYOffsetMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYOffsetMill.Click
		' Sets "<Y_OFFSET>" or "<Y_OFFSET!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<Y_OFFSET>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Y_OFFSET!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdZOffsetMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZOffsetMill.Click
		' Sets "<Z_OFFSET>" or "<Z_OFFSET!>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<Z_OFFSET>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Z_OFFSET!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdZRapidMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZRapidMill.Click
		If (optModalMill.Checked = True) Then
			' Z followed by a variable name, with the "!" after the letter, like the G tags:
			' "<Z!:OPR_Z_RAPID_PLANE>".
			Insertedtxt = "<Z:OPR_Z_RAPID_PLANE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Z!:OPR_Z_RAPID_PLANE>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdZClearMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZClearMill.Click
		If (optModalMill.Checked = True) Then
			' Sets "<Z:OPR_Z_CLEARANCE>" or "<Z!:OPR_Z_CLEARANCE>".
			Insertedtxt = "<Z:OPR_Z_CLEARANCE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Z!:OPR_Z_CLEARANCE>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdZDepthMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZDepthMill.Click
		If (optModalMill.Checked = True) Then
			' Sets "<Z_DEPTH>" or "<Z_DEPTH!>", with the "!" before the bracket.
			Insertedtxt = "<Z_DEPTH>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Z_DEPTH!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdRClearMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRClearMill.Click
		If (optModalMill.Checked = True) Then
			' The button is cmdRClearMill, but the tag it sets is Z_CLEAR.
			Insertedtxt = "<Z_CLEAR>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<Z_CLEAR!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdQPeckMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQPeckMill.Click
		If (optModalMill.Checked = True) Then
			' The button is cmdQPeckMill, and the tag is SUB_PECK in modal or non-modal form.
			Insertedtxt = "<SUB_PECK>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<SUB_PECK!>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG54G59Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG54G59Mill.Click
		If (optModalMill.Checked = True) Then
			' The word tag work_coord is lowercase, unlike the other word tags, and the text is
			' passed on in exactly that case.
			Insertedtxt = "<G:work_coord>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:work_coord>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG57Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG57Mill.Click
		' Sets "<G:57>" or "<G!:57>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:57>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:57>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG58Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG58Mill.Click
		' Sets "<G:58>" or "<G!:58>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:58>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:58>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG59Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG59Mill.Click
		' Sets "<G:59>" or "<G!:59>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:59>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:59>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG73Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG73Mill.Click
		' Sets "<G:73>" or "<G!:73>". G74 and G76 use the same numbered strings as the turning
		' buttons of those codes.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:73>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:73>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG74Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG74Mill.Click
		' Sets "<G:74>" or "<G!:74>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:74>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:74>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG76Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG76Mill.Click
		' Sets "<G:76>" or "<G!:76>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:76>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:76>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG80Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG80Mill.Click
		' Sets "<G:80>" or "<G!:80>". G81 to G89 follow, one numbered tag each.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:80>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:80>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG81Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG81Mill.Click
		' Sets "<G:81>" or "<G!:81>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:81>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:81>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG82Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG82Mill.Click
		' Sets "<G:82>" or "<G!:82>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:82>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:82>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG83Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG83Mill.Click
		' Sets "<G:83>" or "<G!:83>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:83>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:83>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG84Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG84Mill.Click
		' Sets "<G:84>" or "<G!:84>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:84>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:84>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG85Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG85Mill.Click
		' Sets "<G:85>" or "<G!:85>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:85>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:85>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG86Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG86Mill.Click
		' Sets "<G:86>" or "<G!:86>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:86>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:86>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG87Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG87Mill.Click
		' Sets "<G:87>" or "<G!:87>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:87>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:87>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG88Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG88Mill.Click
		' Sets "<G:88>" or "<G!:88>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:88>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:88>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG89Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG89Mill.Click
		' Sets "<G:89>" or "<G!:89>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:89>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:89>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG90Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG90Mill.Click
		' Sets "<G:90>" or "<G!:90>", the same strings the turning cmdG90BC appends.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:90>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:90>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG91Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG91Mill.Click
		' Sets "<G:91>" or "<G!:91>".
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:91>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:91>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG90G91Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG90G91Mill.Click
		' Same ABSINC strings as the turning cmdG90G91BC, stored through Insertedtxt and
		' StoreMillText rather than appended directly.
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:ABSINC>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:ABSINC>"
		End If
		StoreMillText()
	End Sub
	
	Private Sub TabControl_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.GotFocus
	End Sub
	
	''' <summary>
	''' Runs after the key has already changed the text, so a rejected key empties the whole field
	''' rather than removing one character. A key is rejected only when DumpIt ends at 1 and
	''' TestNumber at 0. Keys matched nowhere, such as Backspace, Delete, arrows and Tab, leave both
	''' at 0 and are kept.
	''' </summary>
	Private Sub txtXSpindleDirection_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtXSpindleDirection.KeyUp
        ' Storing e.KeyCode in a Short relies on Option Strict Off for the narrowing. KeyCode
        ' holds the key without modifier bits, and every key code tested below is under 256.
        Dim KeyCode As Short = e.KeyCode
        ' Keys.Shift, Control and Alt are &H10000, &H20000 and &H40000, so this gives 1 only for
        ' Shift alone. Ctrl+Shift gives 3 and is not treated as Shift below.
        Dim Shift As Short = e.KeyData \ &H10000
		' TestNumber marks a key accepted as a digit, and DumpIt marks one that should empty the
		' field. The final test lets TestNumber = 1 win over DumpIt.
		Dim TestNumber As Short
		Dim DumpIt As Short
		Dim Length As Short
		' Both flags start at 0 on each key release, so no decision carries over from one
		' keystroke to the next.
		TestNumber = 0
		DumpIt = 0
		' 48 to 57 are the top-row digit keys D0 to D9. With Shift these type symbols, so they are
		' rejected instead of accepted.
		If ((KeyCode > 47) And (KeyCode < 58)) Then
			' Example: typing 7 on the top row without Shift sets TestNumber to 1, and "12"
			' becomes "127" and stays.
			TestNumber = 1
			If (Shift = 1) Then
				TestNumber = 0
				DumpIt = 1
			End If
		End If
		' 96 to 105 are NumPad0 to NumPad9, accepted whatever modifiers are held.
		If ((KeyCode > 95) And (KeyCode < 106)) Then
			' Example: NumPad5 sets TestNumber to 1 even with Shift held, so the digit is kept.
			TestNumber = 1
		End If
		' 65 to 90 are the letter keys A to Z. Modifiers are not checked, so Ctrl+V, Ctrl+C and
		' Ctrl+A also empty the field.
		If ((KeyCode > 64) And (KeyCode < 91)) Then
			' Example: typing A after "12" sets DumpIt while TestNumber stays 0, so "12A" becomes
			' "". A key cannot fall in both the digit and the letter range.
			DumpIt = 1
		End If
		' None of these cases fall in the digit or letter ranges above, so each key is judged
		' either by the range tests or by this Select, never by both.
		Select Case KeyCode
			' The numpad multiply and add keys clear the field at any text length.
			Case System.Windows.Forms.Keys.Multiply : DumpIt = 1
			Case System.Windows.Forms.Keys.Add : DumpIt = 1
			' Minus is kept only while the text is at most one character long. Because this runs
			' after the key, that means it was typed into an empty field: "-" stays, while "5-" is
			' cleared.
			Case System.Windows.Forms.Keys.Subtract
				' Len counts the minus just typed as well. Example: in "3" the key gives "3-", Len
				' is 2, so the field clears.
				Length = Len(txtXSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				
			' Numpad divide clears the field as well.
			Case System.Windows.Forms.Keys.Divide : DumpIt = 1
			' Oem1, Oemplus and Oemcomma are main-keyboard punctuation keys, and each clears the
			' field whatever modifiers are held.
			Case System.Windows.Forms.Keys.Oem1 : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemplus : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemcomma : DumpIt = 1
			' Same length rule as the numpad minus, plus a Shift check. Shift alone on this key
			' clears the field even when the text is only one character long.
			Case System.Windows.Forms.Keys.OemMinus
				Length = Len(txtXSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			' The unshifted period is the decimal point and is kept; Shift+period is rejected.
			Case System.Windows.Forms.Keys.OemPeriod
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			' The remaining main-keyboard punctuation keys below each clear the field
			' unconditionally.
			Case System.Windows.Forms.Keys.OemQuestion : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemtilde : DumpIt = 1
			Case System.Windows.Forms.Keys.OemOpenBrackets : DumpIt = 1
			Case System.Windows.Forms.Keys.OemPipe : DumpIt = 1
			Case System.Windows.Forms.Keys.OemCloseBrackets : DumpIt = 1
			Case System.Windows.Forms.Keys.OemQuotes : DumpIt = 1
			' These keys leave DumpIt at 0, so the numpad decimal key is kept.
			Case System.Windows.Forms.Keys.Separator
			Case System.Windows.Forms.Keys.Decimal
		End Select
		' Example: Shift+5 on the top row resets TestNumber to 0 and sets DumpIt to 1, so the
		' field is emptied. Ctrl+5 gives Shift = 2, keeps TestNumber at 1, and the digit stays.
		If TestNumber = 0 Then
			If DumpIt = 1 Then
				txtXSpindleDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' An empty or non-numeric field becomes "0.000000". The second If then runs as well, since the text is no
	''' longer empty, and formats it again to the same value.
	''' </summary>
	Private Sub txtXSpindleDirection_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXSpindleDirection.Leave
		' IsNumeric also accepts forms such as "1e3" or digits with surrounding spaces. These pass
		' here and are then rewritten by FormatNumber, "1e3" becoming "1,000.000000" under US
		' regional settings.
		If Not IsNumeric(txtXSpindleDirection.Text) Then
			txtXSpindleDirection.Text = "0.000000"
			' Refresh repaints the box straight away. The value itself was already set by the
			' assignment above.
			txtXSpindleDirection.Refresh()
		End If
		If txtXSpindleDirection.Text <> "" Then
			' FormatNumber fixes six decimals: "2.5" becomes "2.500000" and "-3" becomes
			' "-3.000000". Digit grouping and the decimal symbol follow the regional settings, so
			' 1234.5 can come out as "1,234.500000". Text that is not a number, such as a lone
			' "-" or ".", gets the default above instead.
			txtXSpindleDirection.Text = FormatNumber(txtXSpindleDirection.Text, 6, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
		End If
	End Sub
	
	''' <summary>
	''' Same key filter as the X field, applied to the Y text.
	''' </summary>
	Private Sub txtYSpindleDirection_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtYSpindleDirection.KeyUp
        ' Mirrors the X handler except for the text box it reads and clears. A change to the key
        ' rules has to be made in the X, Y and Z handlers alike.
        Dim KeyCode As Short = e.KeyCode
        ' Integer division by &H10000 drops the key code and keeps the modifier bits, so Shift
        ' alone gives 1 here as in the X handler.
        Dim Shift As Short = e.KeyData \ &H10000
		Dim TestNumber As Short
		Dim DumpIt As Short
		Dim Length As Short
		TestNumber = 0
		DumpIt = 0
		' Top-row digits are accepted unless Shift is the only modifier, in which case they are
		' flagged for clearing.
		If ((KeyCode > 47) And (KeyCode < 58)) Then
			TestNumber = 1
			If (Shift = 1) Then
				TestNumber = 0
				DumpIt = 1
			End If
		End If
		' Numpad digits are accepted whatever modifiers are held.
		If ((KeyCode > 95) And (KeyCode < 106)) Then
			TestNumber = 1
		End If
		' Letter keys flag the field for clearing, with or without Ctrl.
		If ((KeyCode > 64) And (KeyCode < 91)) Then
			DumpIt = 1
		End If
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Multiply : DumpIt = 1
			Case System.Windows.Forms.Keys.Add : DumpIt = 1
			Case System.Windows.Forms.Keys.Subtract
				' After the key the text already contains the minus, so only a minus typed into an
				' empty box, giving length 1, survives.
				Length = Len(txtYSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.Divide : DumpIt = 1
			Case System.Windows.Forms.Keys.Oem1 : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemplus : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemcomma : DumpIt = 1
			Case System.Windows.Forms.Keys.OemMinus
				' Main-keyboard minus follows the same length rule, and Shift on it always clears.
				Length = Len(txtYSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.OemPeriod
				' An unshifted period stays as the decimal point, and Shift+period clears the
				' field.
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.OemQuestion : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemtilde : DumpIt = 1
			Case System.Windows.Forms.Keys.OemOpenBrackets : DumpIt = 1
			Case System.Windows.Forms.Keys.OemPipe : DumpIt = 1
			Case System.Windows.Forms.Keys.OemCloseBrackets : DumpIt = 1
			Case System.Windows.Forms.Keys.OemQuotes : DumpIt = 1
			Case System.Windows.Forms.Keys.Separator
			Case System.Windows.Forms.Keys.Decimal
		End Select
		' The field is cleared only when the key was flagged and not accepted as a digit.
		If TestNumber = 0 Then
			If DumpIt = 1 Then
				txtYSpindleDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' Same empty-to-zero rule and six-decimal formatting as the X field.
	''' </summary>
	Private Sub txtYSpindleDirection_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYSpindleDirection.Leave
		' Example: leaving the box with "-" or "" gives "0.000000", because neither is numeric.
		If Not IsNumeric(txtYSpindleDirection.Text) Then
			txtYSpindleDirection.Text = "0.000000"
			txtYSpindleDirection.Refresh()
		End If
		If txtYSpindleDirection.Text <> "" Then
			' Example: "7" becomes "7.000000" when focus leaves the box.
			txtYSpindleDirection.Text = FormatNumber(txtYSpindleDirection.Text, 6, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
		End If
	End Sub
	
	''' <summary>
	''' Same key filter as the X field, applied to the Z text.
	''' </summary>
	Private Sub txtZSpindleDirection_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZSpindleDirection.KeyUp
        ' Third copy of the key filter, bound to the Z box through its Handles clause.
        Dim KeyCode As Short = e.KeyCode
        ' Shift equals 1 only when Shift is the sole modifier held, exactly as in the X and Y
        ' handlers.
        Dim Shift As Short = e.KeyData \ &H10000
		Dim TestNumber As Short
		Dim DumpIt As Short
		Dim Length As Short
		TestNumber = 0
		DumpIt = 0
		' Same top-row digit rule: accepted, except with Shift alone, which flags the field for
		' clearing.
		If ((KeyCode > 47) And (KeyCode < 58)) Then
			TestNumber = 1
			If (Shift = 1) Then
				TestNumber = 0
				DumpIt = 1
			End If
		End If
		If ((KeyCode > 95) And (KeyCode < 106)) Then
			TestNumber = 1
		End If
		' Letter keys flag the field for clearing regardless of modifiers.
		If ((KeyCode > 64) And (KeyCode < 91)) Then
			DumpIt = 1
		End If
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Multiply : DumpIt = 1
			Case System.Windows.Forms.Keys.Add : DumpIt = 1
			Case System.Windows.Forms.Keys.Subtract
				' The length check sees the minus already in the text, so "-" alone stays and "5-"
				' is cleared.
				Length = Len(txtZSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.Divide : DumpIt = 1
			Case System.Windows.Forms.Keys.Oem1 : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemplus : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemcomma : DumpIt = 1
			Case System.Windows.Forms.Keys.OemMinus
				' Shift alone on the main-keyboard minus clears the field whatever its length.
				Length = Len(txtZSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.OemPeriod
				' Shift+period clears the field, and the unshifted period is kept.
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.OemQuestion : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemtilde : DumpIt = 1
			Case System.Windows.Forms.Keys.OemOpenBrackets : DumpIt = 1
			Case System.Windows.Forms.Keys.OemPipe : DumpIt = 1
			Case System.Windows.Forms.Keys.OemCloseBrackets : DumpIt = 1
			Case System.Windows.Forms.Keys.OemQuotes : DumpIt = 1
			Case System.Windows.Forms.Keys.Separator
			Case System.Windows.Forms.Keys.Decimal
		End Select
		' Same final rule as X and Y: the Z text is emptied only for a flagged key that was not
		' accepted as a digit.
		If TestNumber = 0 Then
			If DumpIt = 1 Then
				txtZSpindleDirection.Text = ""
			End If
		End If
	End Sub
	
End Class
