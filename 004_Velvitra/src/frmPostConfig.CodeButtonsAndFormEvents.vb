' Handles the post configuration form's code buttons, check box group buttons and lifecycle
' events. Each code button inserts a snippet into the txtWindow editor through the system
' clipboard, then copies the whole editor text into either SavedSections or
' SectionNumber(SectionCount), so the stored section matches the editor after every insert or
' clear. The select and unselect buttons check or clear fixed groups of check boxes. Loading fills
' the combo boxes, runs the setup routines, opens the source for the template mode and reads
' preferences from univ.ini; closing asks whether to save, then starts post.exe and ends the
' process.
Option Strict Off
Option Explicit On

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds the snippet for the pressed button from CModal(Index) when optModal(1) is checked,
	''' otherwise from NonModal(Index), inserts it at the caret and stores the updated editor text;
	''' indexes 74, 75 and 113 get special handling.
	''' </summary>
	Private Sub cmdCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCode.Click
		' The buttons form a control array, so the array index of the sender decides which snippet
		' is inserted.
		Dim Index As Short = cmdCode.GetIndex(eventSender)
		Dim B As Integer
		Dim C
		' Index 74 appends the txtCode text and closes with ">" in "*ISO" style or "}>" in any
		' other style.
		If Index = 74 Then
			If optModal(1).Checked Then
				If HiedenhainStyle = "*ISO" Then
					' The snippet goes through the clipboard and is read back below, so any text
					' the user had on the clipboard is replaced.
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(CModal(Index) + txtCode.Text + ">")
				Else
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(CModal(Index) + txtCode.Text + "}>")
				End If
			Else
				If HiedenhainStyle = "*ISO" Then
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(NonModal(Index) + txtCode.Text + ">")
				Else
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(NonModal(Index) + txtCode.Text + "}>")
				End If
			End If 
			' Assigning SelectedText replaces the current selection, or inserts at the caret when
			' nothing is selected.
			txtWindow.SelectedText = My.Computer.Clipboard.GetText
			' With optSection(2) checked, list entries from 6 on map to SavedSections(entry - 6).
			' For example, entry 8 is stored in SavedSections(2). Only entries 6 through 200 are
			' written by the loop.
			If optSection(2).Checked = True And lstSectionList.SelectedIndex > 5 Then
				For B = 6 To 200
					C = B - 6
					If lstSectionList.SelectedIndex = B Then
						SavedSections(C) = txtWindow.Text
					End If 
				Next B
			Else
				' Used when saved-section mode is off or the list selection is 5 or below; the
				' text goes to the current section slot instead.
				SectionNumber(SectionCount) = txtWindow.Text
			End If
		ElseIf Index = 75 Then 
			' Index 75 also appends txtCode, but closes with ">" whatever the style.
			If optModal(1).Checked Then
				If HiedenhainStyle = "*ISO" Then
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(CModal(Index) + txtCode.Text + ">")
				Else
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(CModal(Index) + txtCode.Text + ">")
				End If
			Else
				If HiedenhainStyle = "*ISO" Then
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(NonModal(Index) + txtCode.Text + ">")
				Else
					My.Computer.Clipboard.Clear()
					My.Computer.Clipboard.SetText(NonModal(Index) + txtCode.Text + ">")
				End If
			End If 
			txtWindow.SelectedText = My.Computer.Clipboard.GetText
			' Same storage step as in the index 74 branch.
			If optSection(2).Checked = True And lstSectionList.SelectedIndex > 5 Then
				For B = 6 To 200
					C = B - 6
					If lstSectionList.SelectedIndex = B Then
						SavedSections(C) = txtWindow.Text
					End If 
				Next B
			Else
				SectionNumber(SectionCount) = txtWindow.Text
			End If
		ElseIf Index = 113 Then 
			' Index 113 inserts a fixed tool tag chosen by optSeq(5) or optSeq(6); if both are
			' checked, the second SetText wins and the optSeq(6) tag is inserted.
			If optSeq(5).Checked Then
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText("N<%:TOOL>")
			End If
			If optSeq(6).Checked Then
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText("N<%:CALC_CHANGE_TOOL>")
			End If
			' With neither option checked nothing is inserted, but the editor text is still stored
			' below.
			If optSeq(5).Checked Or optSeq(6).Checked Then
				txtWindow.SelectedText = My.Computer.Clipboard.GetText
			End If
			If optSection(2).Checked = True And lstSectionList.SelectedIndex > 5 Then
				For B = 6 To 200
					C = B - 6
					If lstSectionList.SelectedIndex = B Then
						SavedSections(C) = txtWindow.Text
					End If 
				Next B
			Else
				SectionNumber(SectionCount) = txtWindow.Text
			End If
		Else
			' Every other index inserts the table entry as it stands, without the txtCode text.
			If optModal(1).Checked Then
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(CModal(Index))
			Else 
				My.Computer.Clipboard.Clear()
				My.Computer.Clipboard.SetText(NonModal(Index))
			End If 
			txtWindow.SelectedText = My.Computer.Clipboard.GetText
			If optSection(2).Checked = True And lstSectionList.SelectedIndex > 5 Then
				For B = 6 To 200
					C = B - 6
					If lstSectionList.SelectedIndex = B Then
						SavedSections(C) = txtWindow.Text
					End If 
				Next B
			Else
				SectionNumber(SectionCount) = txtWindow.Text
			End If
		End If 
	End Sub

	''' <summary>
	''' Empties the editor and the storage slot it belongs to, using the same slot choice as
	''' cmdCode_Click.
	''' </summary>
	Private Sub cmdCodeClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCodeClear.Click
		txtWindow.Text = ""
		If optSection(2).Checked = True And lstSectionList.SelectedIndex > 5 Then
			' The upper bound matches the storage loops, which only handle entries 6 through 200,
			' so entry 200 clears SavedSections(194).
			If lstSectionList.SelectedIndex <= 200 Then SavedSections(lstSectionList.SelectedIndex - 6) = ""
		Else
			SectionNumber(SectionCount) = ""
		End If
	End Sub

	''' <summary>
	''' Checks every box in one group chosen by the button index: 1 pocket, lace, misc, profile and
	''' macro; 2 the surfacing boxes; 3 the drilling and tapping boxes; 4 the boring and reaming
	''' boxes.
	''' </summary>
	Private Sub cmdSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSelect.Click
		Dim Index As Short = cmdSelect.GetIndex(eventSender)
		Dim I As Integer
		
		If Index = 1 Then
			For I = 1 To 5
				chkPocket(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkLace(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkMisc(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
			For I = 1 To 7
				chkProfile(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
			For I = 1 To 2
				chkMacro(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
		End If 
		
		If Index = 2 Then
			For I = 1 To 5
				chkSlice(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkUV(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkRough(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkTopo(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkCurve(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkFree(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkPencil(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
		End If 
		
		If Index = 3 Then
			For I = 1 To 5
				chkDrill(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkPeckDrill(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkSpeedPeck(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkVarPeck(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
			For I = 1 To 6
				chkSpotDrill(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkTap(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkRevTap(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I

		End If 
		
		If Index = 4 Then
			For I = 1 To 5
				chkBore(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkReam(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
			For I = 1 To 6
				chkBoreDwell(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkReamDwell(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
			For I = 1 To 3
				chkBackBore(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkFineBore(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
			' Element 4 of chkBackBore and chkFineBore is skipped, since these loops cover only 1
			' to 3 and 5 to 6.
			For I = 5 To 6
				chkBackBore(I).CheckState = System.Windows.Forms.CheckState.Checked
				chkFineBore(I).CheckState = System.Windows.Forms.CheckState.Checked
			Next I
		End If 
	End Sub

	''' <summary>
	''' Mirrors cmdSelect_Click over the same groups and ranges, including the skipped element 4,
	''' but clears the boxes.
	''' </summary>
	Private Sub cmdUnSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnSelect.Click
		Dim Index As Short = cmdUnSelect.GetIndex(eventSender)
		Dim I As Integer
		If Index = 1 Then
			For I = 1 To 5
				chkPocket(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkLace(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkMisc(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
			For I = 1 To 7
				chkProfile(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
			For I = 1 To 2
				chkMacro(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
		End If 
		If Index = 2 Then
			For I = 1 To 5
				chkSlice(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkUV(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRough(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTopo(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkCurve(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFree(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPencil(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
		End If 
		
		If Index = 3 Then
			For I = 1 To 5
				chkDrill(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkPeckDrill(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkSpeedPeck(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkVarPeck(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
			For I = 1 To 6
				chkSpotDrill(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkTap(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkRevTap(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I

		End If 
		
		If Index = 4 Then
			For I = 1 To 5
				chkBore(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReam(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
			For I = 1 To 6
				chkBoreDwell(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkReamDwell(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
			For I = 1 To 3
				chkBackBore(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
			For I = 5 To 6
				chkBackBore(I).CheckState = System.Windows.Forms.CheckState.Unchecked
				chkFineBore(I).CheckState = System.Windows.Forms.CheckState.Unchecked
			Next I
		End If 
		
	End Sub

	Private Sub frmPostConfig_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Z, zz
		
		FirstLoad = 0
		' Each combo box gets integer items, for example cboGlobal(2) receives the ten items 0
		' through 9.
		For zz = 0 To 5
			cboMetric(1).Items.Add(zz)
		Next zz
				
		For zz = 0 To 6
			cboGlobal(1).Items.Add(zz)
		Next zz
				
		For zz = 0 To 9
			cboGlobal(2).Items.Add(zz)
		Next zz
		
		For zz = 0 To 4
			cboGlobal(3).Items.Add(zz)
		Next zz
		
		cboMulti.Items.Add("CAMWorks 5axis Simultaneous")
		cboMulti.Items.Add("ProCAM Rotate Table Tilt Head about X Axis")
		cboMulti.Items.Add("ProCAM Rotate Table Tilt Head about Y Axis")
		cboMulti.Items.Add("ProCAM Rotate Table Tilt Table about X Axis")
		cboMulti.Items.Add("ProCAM Rotate Table Tilt Table about Y Axis")
		cboMulti.Items.Add("ProCAM Rotate Arm and Tilt Head")
		cboMulti.Items.Add("ProCAM Rotate Table About Y Axis, Rotate Table About X Axis")
		cboMillTools.Items.Add("32")
		cboMillTools.Items.Add("99")
		mnuUndo.Enabled = False
		mnuCut.Enabled = False
		mnuCopy.Enabled = False
		mnuPaste.Enabled = False
		
		' These setup routines run before the template check and OpenSource, and the undo list is
		' reset to its 21 empty slots.
		RegQuerys()
		Arrays()
		
		TypeArray()
		For Z = 0 To 20
			Undolist(Z) = ""
		Next Z
		
		Dim FileText As String
		Dim Validate As String
		
		Controller = "HHM"
		FileText = ""
		SaveTemplate = Template
		
		' The "TEMPLATE" mode shows a message and then End stops the whole process at once.
		If Template = "TEMPLATE" Then
			Me.Text = Control & " - Template"
			MsgBox("This method of post Templates has been discontinued")
			End
		End If
		
		' "NO_TEMPLATE" and "EXTERNAL_TEMPLATE" run identical steps: the title and post name both
		' take Control, KinFile is reset and the source is opened.
		If Template = "NO_TEMPLATE" Then
			Me.Text = Control
			PostName = Control
			OldSource = Control
			KinFile = 0
			
			OpenSource()
		End If
		
		If Template = "EXTERNAL_TEMPLATE" Then
			Me.Text = Control
			PostName = Control
			OldSource = Control
			KinFile = 0
			
			OpenSource()
		End If
		LoadModal()
		LoadNonModal()
		
		LoadMenu()
		
		FileText = My.Application.Info.DirectoryPath & "\univ.ini"
		
		' Only failures from here on reach ErrorHandler; errors in the steps above are not caught
		' by this routine.
		On Error GoTo ErrorHandler
		FileOpen(1, FileText, OpenMode.Input) 'Open All Prefrences.
		
		Preferences = LineInput(1)
		Validate = LineInput(1)
		Validate = LineInput(1)
		Validate = LineInput(1)
		Validate = LineInput(1)
		Validate = LineInput(1)
		Validate = LineInput(1)
		Product = Validate
		Validate = LineInput(1)
		SFontSize = LineInput(1)
		SFontStyle = LineInput(1)
		SFont = LineInput(1)
		SBack = LineInput(1)
		SFore = LineInput(1)
		
		FileClose(1)
		
		LoadFonts()
		ApplyFonts()
		
		' Mill tool controls are shown for "ProCAM" and hidden for "CAMWorks"; any other product
		' leaves their visibility unchanged.
		If Product = "ProCAM" Then
			lblMillTools.Visible = True
			cboMillTools.Visible = True
			lblMillTools.Refresh()
			cboMillTools.Refresh()
		End If
		
		If Product = "CAMWorks" Then
			lblMillTools.Visible = False
			cboMillTools.Visible = False
			lblMillTools.Refresh()
			cboMillTools.Refresh()
		End If
		
		Load_Language()
		FileText = ""
		
		Exit Sub
		
' On a read failure the file is closed, the language falls back to English and fonts are neither
' loaded nor applied.
ErrorHandler: 
		FileClose(1)
		Preferences = "English"
		Load_Language()
		FileText = ""
		
	End Sub

	''' <summary>
	''' Keeps the form borderless at the top left corner and sized from MDIHeiden, 12 pixels
	''' narrower and 33 pixels shorter, whenever it resizes.
	''' </summary>
	Private Sub frmPostConfig_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
		Me.Left = 0
		Me.Top = 0
		Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ControlBox = False
		Me.Width = MDIHeiden.Width - 12
		Me.Height = MDIHeiden.Height - 33

		SSTab1.Height = Me.Height
		SSTab1.Width = Me.Width
		
		' Ten fixed-width tabs share the width, for example a width of 1005 gives tabs 100 pixels
		' wide.
		SSTab1.ItemSize = New System.Drawing.Size(CInt((SSTab1.Width - 5) / 10), 20)
		SSTab1.SizeMode = TabSizeMode.Fixed
		SSTab1.Refresh()
	End Sub
	
	''' <summary>
	''' Asks whether to save before closing, showing the form title in the prompt.
	''' </summary>
	Private Sub frmPostConfig_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cance As Short = CShort(MsgBox(Msg34 + " ( " + Me.Text + " )", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton1, ""))
		' Yes saves then lets the form close; No closes without saving.
		If Cance = MsgBoxResult.Yes Then
			SaveFile()
		ElseIf Cance = MsgBoxResult.No Then
		ElseIf Cance = MsgBoxResult.Cancel Then
			' Cancel keeps the form open without saving, relaunching post.exe or ending the process.
			eventArgs.Cancel = True
		End If
	End Sub

	''' <summary>
	''' After the form has closed it launches post.exe from the application folder and then ends the
	''' process.
	''' </summary>
	Private Sub frmPostConfig_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Direct = My.Application.Info.DirectoryPath()
		' Direct keeps only the first two characters of the folder path, for example "C:" from
		' "C:\Apps".
		Direct = Strings.Left(Direct, 2)
		Shell(System.IO.Path.GetFullPath(My.Application.Info.DirectoryPath() & "\post.exe"), AppWinStyle.NormalFocus)
		End
	End Sub
End Class
