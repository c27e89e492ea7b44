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
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:74>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:74>"
        End If
    End Sub
    ''' <summary>
    ''' Appends the same G74 tag as the face-roughing button.
    ''' </summary>
    Private Sub cmdG74DrillingAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG74DrillingAB.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:74>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:74>"
        End If
    End Sub
    ''' <summary>
    ''' Same tag as cmdG76CannedThreadAB.
    ''' </summary>
    Private Sub cmdG76DrillingC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG76DrillingC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:76>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:76>"
        End If
    End Sub
    Private Sub cmdG76CannedThreadAB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG76CannedThreadAB.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:76>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:76>"
        End If
    End Sub

    ''' <summary>
    ''' Same tag as cmdG78SemiAutothreadB.
    ''' </summary>
    Private Sub cmdG78CannedThreadC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG78CannedThreadC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:78>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:78>"
        End If
    End Sub

    Private Sub cmdG90BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG90BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:90>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:90>"
        End If
    End Sub
    Private Sub cmdG91BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG91BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:91>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:91>"
        End If
    End Sub
    ''' <summary>
    ''' One tag covering G90 and G91 together, rather than a fixed code.
    ''' </summary>
    Private Sub cmdG90G91BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG90G91BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:ABSINC>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:ABSINC>"
        End If
    End Sub

    Private Sub cmdG92SemiAutothreadA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG92SemiAutothreadA.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:92>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:92>"
        End If
    End Sub
    ''' <summary>
    ''' The Handles clause, not the method name, ties this to cmdG21SemiAutothreadC.
    ''' </summary>
    Private Sub cmdG21SemiAutothreadBC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG21SemiAutothreadC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:21>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:21>"
        End If
    End Sub
    ''' <summary>
    ''' Bound by Handles to cmdG78SemiAutothreadB, and gives the same tag as cmdG78CannedThreadC.
    ''' </summary>
    Private Sub cmdG78B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG78SemiAutothreadB.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:78>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:78>"
        End If
    End Sub
    Private Sub cmdG96ABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG96ABC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:96>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:96>"
        End If
    End Sub
    Private Sub cmdG97ABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG97ABC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:97>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:97>"
        End If
    End Sub
    ''' <summary>
    ''' One tag covering G96 and G97 together.
    ''' </summary>
    Private Sub cmdG96G97ABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG96G97ABC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:SPEED_TYPE>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:SPEED_TYPE>"
        End If
    End Sub
    ''' <summary>
    ''' Shares the FEED_TYPE tag with cmdG94G95BC and with both mill feed-type buttons.
    ''' </summary>
    Private Sub cmdG98G99A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98G99A.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:FEED_TYPE>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:FEED_TYPE>"
        End If
    End Sub
    Private Sub cmdG94G95BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94G95BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:FEED_TYPE>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:FEED_TYPE>"
        End If
    End Sub
    Private Sub cmdG98A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98A.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:98>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:98>"
        End If
    End Sub
    Private Sub cmdG99A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG99A.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:99>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:99>"
        End If
    End Sub
    Private Sub cmdG94BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:94>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:94>"
        End If
    End Sub
    Private Sub cmdG95BC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG95BC.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G:95>"
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.Text = txtWindow.Text & "<G!:95>"
        End If
    End Sub

    Private Sub cmdCodeClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCodeClear.Click
        StoreText()
        txtMillSections.Text = ""
    End Sub
	
	''' <summary>
	''' Tab indexes are fixed: 14 is turning and 15 is milling, and any other tab does nothing.
	''' Moving or inserting tabs ahead of these changes which of UndoText and UndoMillText runs.
	''' </summary>
	Private Sub Undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Undo.Click
		If (TabControl.SelectedIndex = 14) Then
			UndoText()
		End If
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
		If WhichSectionCatagory = "TurnStartProgram" Then
			TurnStartProgramSectionNumber(TurnStartProgramCount) = txtWindow.Text
		End If
		If WhichSectionCatagory = "TurnToolChange" Then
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
		If WhichSectionCatagory = "TurnSystemCycle" Then
			TurnSystemCycleSectionNumber(TurnSystemCycleCount) = txtWindow.Text
		End If
		If WhichSectionCatagory = "TurnCannedCycle" Then
			TurnCannedCycleSectionNumber(TurnCannedCycleCount) = txtWindow.Text
		End If
	End Sub
	
	''' <summary>
	''' Mill buttons work differently from the turning ones. They only set Insertedtxt and then call
	''' StoreMillText, and never write txtMillSections here. Insertedtxt is a field, so with neither
	''' option checked it keeps the previous tag and StoreMillText still runs with it.
	''' </summary>
	Private Sub cmdG04Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG04Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:04>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:04>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG00Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG00Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:00>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:00>"
		End If
		StoreMillText()
	End Sub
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
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:ARC_DIR>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:ARC_DIR>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG17Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG17Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:17>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:17>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG18Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG18Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:18>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:18>"
		End If
		StoreMillText()
	End Sub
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
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:ENGMET>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:ENGMET>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG20Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG20Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:20>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:20>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG21Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG21Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:21>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:21>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG28Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG28Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:28>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:28>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG30Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG30Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:30>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:30>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG40Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG40Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:40>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:40>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG41Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG41Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:41>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:41>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG42Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG42Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:42>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:42>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG41G42Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG41G42Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:COMP>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:COMP>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG43Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG43Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:43>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:43>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG49Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG49Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:49>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:49>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG52Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG52Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:52>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:52>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG54Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG54Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:54>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:54>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG55Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG55Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:55>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:55>"
		End If
		StoreMillText()
	End Sub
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
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:ENGMET>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:ENGMET>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG70Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG70Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:70>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:70>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG71Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG71Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:71>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:71>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG98G99Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98G99Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:FEED_TYPE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:FEED_TYPE>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG94G95Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94G95Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:FEED_TYPE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:FEED_TYPE>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG98Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG98Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:98>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:98>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG94Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG94Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:94>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:94>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG99Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG99Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:99>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:99>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG95Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG95Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:95>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:95>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdG92Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdG92Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<G:92>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<G!:92>"
		End If
		StoreMillText()
	End Sub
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
		If WhichSectionCatagory = "MillToolChange" Then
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
		If WhichSectionCatagory = "MillCannedCycle" Then
			MillCannedCycleSectionNumber(MillCannedCycleCount) = txtMillSections.Text
		End If
		If WhichSectionCatagory = "MillRapidDrill" Then
			MillRapidDrillSectionNumber(MillRapidDrillCount) = txtMillSections.Text
		End If
		If WhichSectionCatagory = "MillSubSpindle" Then
			MillSubSpindleSectionNumber(MillSubSpindleCount) = txtMillSections.Text
		End If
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
		txtMillSections.Text = ""
	End Sub
	
	''' <summary>
	''' Both options give the same tag, but one of them must still be checked for Insertedtxt to
	''' change.
	''' </summary>
	Private Sub cmdBlankLineMill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBlankLineMill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<BLANK>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<BLANK>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM00Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM00Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:00>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:00>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM01Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM01Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:01>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:01>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM02Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM02Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:02>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:02>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM03Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM03Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:03>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:03>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM04Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM04Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:04>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:04>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM05Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM05Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:05>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:05>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM06Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM06Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:06>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:06>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM07Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM07Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:07>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:07>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM08Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM08Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:08>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:08>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM09Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM09Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:09>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:09>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM13Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM13Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:13>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:13>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM14Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM14Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:14>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:14>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM19Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM19Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:19>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:19>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM30Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM30Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:30>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:30>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM98Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM98Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:98>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:98>"
		End If
		StoreMillText()
	End Sub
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
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:SPINDLE_DIR>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:SPINDLE_DIR>"
		End If
		StoreMillText()
	End Sub
	Private Sub cmdM07M08M09Mill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM07M08M09Mill.Click
		If (optModalMill.Checked = True) Then
			Insertedtxt = "<M:COOLANT_TYPE>"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:COOLANT_TYPE>"
		End If
		StoreMillText()
	End Sub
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
			Insertedtxt = "<M:" & txtCodeMill.Text & ">"
		End If
		If (optNoneModalMill.Checked = True) Then
			Insertedtxt = "<M!:" & txtCodeMill.Text & ">"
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
        Dim KeyCode As Short = e.KeyCode
        ' Keys.Shift, Control and Alt are &H10000, &H20000 and &H40000, so this gives 1 only for
        ' Shift alone. Ctrl+Shift gives 3 and is not treated as Shift below.
        Dim Shift As Short = e.KeyData \ &H10000
		Dim TestNumber As Short
		Dim DumpIt As Short
		Dim Length As Short
		TestNumber = 0
		DumpIt = 0
		' 48 to 57 are the top-row digit keys D0 to D9. With Shift these type symbols, so they are
		' rejected instead of accepted.
		If ((KeyCode > 47) And (KeyCode < 58)) Then
			TestNumber = 1
			If (Shift = 1) Then
				TestNumber = 0
				DumpIt = 1
			End If
		End If
		' 96 to 105 are NumPad0 to NumPad9, accepted whatever modifiers are held.
		If ((KeyCode > 95) And (KeyCode < 106)) Then
			TestNumber = 1
		End If
		' 65 to 90 are the letter keys A to Z. Modifiers are not checked, so Ctrl+V, Ctrl+C and
		' Ctrl+A also empty the field.
		If ((KeyCode > 64) And (KeyCode < 91)) Then
			DumpIt = 1
		End If
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Multiply : DumpIt = 1
			Case System.Windows.Forms.Keys.Add : DumpIt = 1
			' Minus is kept only while the text is at most one character long. Because this runs
			' after the key, that means it was typed into an empty field: "-" stays, while "5-" is
			' cleared.
			Case System.Windows.Forms.Keys.Subtract
				Length = Len(txtXSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.Divide : DumpIt = 1
			Case System.Windows.Forms.Keys.Oem1 : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemplus : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemcomma : DumpIt = 1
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
		If TestNumber = 0 Then
			If DumpIt = 1 Then
				txtXSpindleDirection.Text = ""
			End If
		End If
	End Sub
	
	''' <summary>
	''' An empty field becomes "0.000000". The second If then runs as well, since the text is no
	''' longer empty, and formats it again to the same value.
	''' </summary>
	Private Sub txtXSpindleDirection_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXSpindleDirection.Leave
		If txtXSpindleDirection.Text = "" Then
			txtXSpindleDirection.Text = "0.000000"
			txtXSpindleDirection.Refresh()
		End If
		If txtXSpindleDirection.Text <> "" Then
			' FormatNumber fixes six decimals: "2.5" becomes "2.500000" and "-3" becomes
			' "-3.000000". Digit grouping and the decimal symbol follow the regional settings, so
			' 1234.5 can come out as "1,234.500000". Text that cannot convert to a number makes
			' this call throw.
			txtXSpindleDirection.Text = FormatNumber(txtXSpindleDirection.Text, 6, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
		End If
	End Sub
	
	''' <summary>
	''' Same key filter as the X field, applied to the Y text.
	''' </summary>
	Private Sub txtYSpindleDirection_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtYSpindleDirection.KeyUp
        Dim KeyCode As Short = e.KeyCode
        Dim Shift As Short = e.KeyData \ &H10000
		Dim TestNumber As Short
		Dim DumpIt As Short
		Dim Length As Short
		TestNumber = 0
		DumpIt = 0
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
		If ((KeyCode > 64) And (KeyCode < 91)) Then
			DumpIt = 1
		End If
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Multiply : DumpIt = 1
			Case System.Windows.Forms.Keys.Add : DumpIt = 1
			Case System.Windows.Forms.Keys.Subtract
				Length = Len(txtYSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.Divide : DumpIt = 1
			Case System.Windows.Forms.Keys.Oem1 : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemplus : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemcomma : DumpIt = 1
			Case System.Windows.Forms.Keys.OemMinus
				Length = Len(txtYSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.OemPeriod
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
		If txtYSpindleDirection.Text = "" Then
			txtYSpindleDirection.Text = "0.000000"
			txtYSpindleDirection.Refresh()
		End If
		If txtYSpindleDirection.Text <> "" Then
			txtYSpindleDirection.Text = FormatNumber(txtYSpindleDirection.Text, 6, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
		End If
	End Sub
	
	''' <summary>
	''' Same key filter as the X field, applied to the Z text.
	''' </summary>
	Private Sub txtZSpindleDirection_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZSpindleDirection.KeyUp
        Dim KeyCode As Short = e.KeyCode
        Dim Shift As Short = e.KeyData \ &H10000
		Dim TestNumber As Short
		Dim DumpIt As Short
		Dim Length As Short
		TestNumber = 0
		DumpIt = 0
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
		If ((KeyCode > 64) And (KeyCode < 91)) Then
			DumpIt = 1
		End If
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Multiply : DumpIt = 1
			Case System.Windows.Forms.Keys.Add : DumpIt = 1
			Case System.Windows.Forms.Keys.Subtract
				Length = Len(txtZSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.Divide : DumpIt = 1
			Case System.Windows.Forms.Keys.Oem1 : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemplus : DumpIt = 1
			Case System.Windows.Forms.Keys.Oemcomma : DumpIt = 1
			Case System.Windows.Forms.Keys.OemMinus
				Length = Len(txtZSpindleDirection.Text)
				If Length > 1 Then
					DumpIt = 1
				End If
				If Shift = 1 Then
					DumpIt = 1
				End If
				
			Case System.Windows.Forms.Keys.OemPeriod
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
		If TestNumber = 0 Then
			If DumpIt = 1 Then
				txtZSpindleDirection.Text = ""
			End If
		End If
	End Sub
	
End Class
