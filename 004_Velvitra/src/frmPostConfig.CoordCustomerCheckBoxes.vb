' Rebuilds the text blocks of a post-processor configuration whenever certain check boxes are
' toggled or receive focus. The bore dwell and curve cut blocks are written straight into
' txtBoreCode and txtMill3DCode. The setup attribute block is built in Setup and then copied to
' txtSetupCode. Every builder starts from an empty block and appends one line or pair per ticked
' box in a fixed order, so a rebuild never duplicates lines and the output order does not depend
' on the order of ticking. The setup builders read the current text boxes, so the chord length and
' customer handlers adjust txtCoord or txtCustomerName first and build afterwards, while key
' handlers move focus with Return and the Up and Down arrows.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' Runs each time a box in the chkBoreDwell array gains focus and regenerates the whole
	''' MILL_DRILLING / BORE_DWELL block from the check states of all six boxes.
	''' </summary>
	Private Sub chkBoreDwell_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBoreDwell.Enter
		' Index is the position of the sending box within the chkBoreDwell array.
		Dim Index As Short = chkBoreDwell.GetIndex(eventSender)
		'build critical data section
		txtBoreCode.Text = "*-----------------------------------" & vbCrLf
		' The line above assigns rather than appends, so lines from earlier rebuilds never pile
		' up; these two fixed lines then name the operation and its sub-type.
		txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
		txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=BORE_DWELL" & vbCrLf
		'-------start critical data section-------
		If chkBoreDwell(1).CheckState Then
			' Under Option Strict Off the CheckState enum converts to Boolean: Unchecked (0) is
			' False, while Checked (1) and Indeterminate (2) are both True, so a grey box also
			' adds its line.
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkBoreDwell(2).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkBoreDwell(3).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkBoreDwell(4).CheckState Then
			' The dwell entry appears only in this array; the curve cut array has five boxes and
			' no dwell line.
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
		End If
		If chkBoreDwell(5).CheckState Then
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkBoreDwell(6).CheckState Then
			' Example: with boxes 1 and 6 ticked the block is the dashed line, OPERID, OPERSUB,
			' ':OPERLIST=abs inc', ':OPERLIST=y tool change' and ':OPEREND', each ended by vbCrLf.
			txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		'-------end critical data section-------
		txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Return moves focus around the six bore dwell boxes in index order and wraps from 6 back to
	''' 1; an index outside 1 to 6 focuses nothing.
	''' </summary>
	Private Sub chkBoreDwell_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkBoreDwell.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkBoreDwell.GetIndex(eventSender)
		' The Enter key arrives as a carriage return, character code 13, which equals the value of
		' Keys.Return, so comparing a character code with a key code works here.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkBoreDwell(2).Focus()
			If Index = 2 Then chkBoreDwell(3).Focus()
			If Index = 3 Then chkBoreDwell(4).Focus()
			If Index = 4 Then chkBoreDwell(5).Focus()
			If Index = 5 Then chkBoreDwell(6).Focus()
			If Index = 6 Then chkBoreDwell(1).Focus()
		End If
		' The character is written back unchanged and Handled is set only for code 0, so ordinary
		' keys, Return included, are not suppressed here.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Ticking chkCoord resets the chord length to '.01' and unticking empties it; the setup block
	''' is then rebuilt so txtSetupCode matches the new state.
	''' </summary>
	Private Sub chkCoord_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.CheckStateChanged
		'Adds/subtracts chord length to/from the setup string
		If chkCoord.CheckState Then
			' This overwrites any chord length already typed, whereas the focus handler below
			' keeps a non-empty value.
			txtCoord.Text = ".01"
		Else
			txtCoord.Text = ""
		End If

		' Setup is reassigned from the dashed separator, so the block is rebuilt in full each time
		' and its value stays available after this handler returns.
		Setup = "*-----------------------------------" & vbCrLf
		Setup &= ":ATTRNAME=setup" & vbCrLf
		Setup &= ":ATTRTYPE=LIST" & vbCrLf
		Setup &= ":ATTRSEL=N" & vbCrLf
		Setup &= ":ATTRTITLE=Setup" & vbCrLf
		' Each ticked box adds a pair of lines, an ATTRLIST name and an ATTRLISTDEF taken from its
		' text box; an empty text box gives an ATTRLISTDEF line with nothing after the equals
		' sign.
		If chkSetupProNum.CheckState Then
			Setup &= ":ATTRLIST=program number" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState Then
			Setup &= ":ATTRLIST=program id" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState Then
			Setup &= ":ATTRLIST=material" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkSetupThick.CheckState Then
			Setup &= ":ATTRLIST=thickness" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		' Because txtCoord was set above, a freshly ticked box writes ':ATTRLISTDEF=.01' here.
		If chkCoord.CheckState Then
			Setup &= ":ATTRLIST=chord length" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkPartNumber.CheckState Then
			Setup &= ":ATTRLIST=part number" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState Then
			Setup &= ":ATTRLIST=job name" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If chkCustomerName.CheckState Then
			Setup &= ":ATTRLIST=company name" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState Then
			Setup &= ":ATTRLIST=programmer" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState Then
			Setup &= ":ATTRLIST=operation description" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup &= ":ATTRLIST=date" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		' chkMinMax indices 1 to 6 map in turn to x min, x max, y min, y max, z min and z max,
		' each read from its own text box.
		If chkMinMax(1).CheckState Then
			Setup &= ":ATTRLIST=x min" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup &= ":ATTRLIST=x max" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup &= ":ATTRLIST=y min" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup &= ":ATTRLIST=y max" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup &= ":ATTRLIST=z min" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup &= ":ATTRLIST=z max" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup &= ":ATTRLIST=revision" & vbCrLf
			Setup &= ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' These three closing lines are written whatever is ticked, so with no box ticked the
		' block is just the five header lines plus these three.
		Setup &= ":ATTRUSED=1" & vbCrLf
		Setup &= ":ATTRDEFAULT=1" & vbCrLf
		Setup &= ":ATTREND" & vbCrLf
		' Worked example: with only chkSetupMat ticked and 'steel' in txtSetupMatDefault, the
		' block has ten lines: five header lines, ':ATTRLIST=material', ':ATTRLISTDEF=steel' and
		' the three closing lines.
		txtSetupCode.Text = Setup
	End Sub

	''' <summary>
	''' Runs when focus moves onto chkCoord and repeats the setup build of the CheckStateChanged
	''' handler, so txtSetupCode picks up any text box edits made since the last rebuild.
	''' </summary>
	Private Sub chkCoord_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.Enter
		'Adds/subtracts chord length to/from the setup string
		If chkCoord.CheckState Then
			' Entering the box fills in ".01" only when txtCoord is empty, so a typed chord
			' length is kept.
			If txtCoord.Text = "" Then txtCoord.Text = ".01"
		Else
			' Unticked, the chord length is emptied here as well, matching the CheckStateChanged
			' handler.
			txtCoord.Text = ""
		End If

		' When the box is ticked, the chord length default written here is the current
		' txtCoord text.
		Setup = "*-----------------------------------" & vbCrLf
		' From here on the sequence matches the other three setup builders in this file; a change
		' to the block format has to be made in every copy, or the output will depend on which
		' handler ran last.
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' After this, Setup and txtSetupCode hold the same text.
		txtSetupCode.Text = Setup
	End Sub

	''' <summary>
	''' On the Up or Down arrow key, focus jumps from the check box to txtCoord so the chord length can be
	''' typed next.
	''' </summary>
	Private Sub chkCoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkCoord.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' KeyData keeps modifier flags above bit 16, so integer division by &H10000 leaves only
		' them: Shift+Down is &H10000 + 40 = 65576, giving 1; Ctrl gives 2 and Alt gives 4.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtCoord.Focus()
		End If
	End Sub

	''' <summary>
	''' Fires on every state change of a chkCurve box and rebuilds the MILL_CURVE_CUT block in
	''' txtMill3DCode from all five boxes, not only the one that changed.
	''' </summary>
	Private Sub chkCurve_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurve.CheckStateChanged
		Dim Index As Short = chkCurve.GetIndex(eventSender)
		'build critical data section
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		' Unlike the bore dwell block there is no OPERSUB line; OPERID alone names the operation.
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_CURVE_CUT" & vbCrLf
		'-------start critical data section-------
		If chkCurve(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkCurve(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkCurve(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkCurve(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkCurve(5).CheckState Then
			' Example: with only box 3 ticked the block reads the dashed line,
			' ':OPERID=MILL_CURVE_CUT', ':OPERLIST=coolant' and ':OPEREND'.
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		'-------end critical data section-------
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Focus entry runs the same build as the CheckStateChanged handler, so the curve block is
	''' regenerated from the current states even when no box has changed.
	''' </summary>
	Private Sub chkCurve_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCurve.Enter
		Dim Index As Short = chkCurve.GetIndex(eventSender)
		'build critical data section
		txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_CURVE_CUT" & vbCrLf
		'-------start critical data section-------
		If chkCurve(1).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If chkCurve(2).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
		End If
		If chkCurve(3).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If chkCurve(4).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If chkCurve(5).CheckState Then
			txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
		End If
		'-------end critical data section-------
		txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
	End Sub

	''' <summary>
	''' Return cycles focus 1, 2, 3, 4, 5 and back to 1 within the five curve boxes; any other index
	''' leaves focus where it is.
	''' </summary>
	Private Sub chkCurve_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCurve.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkCurve.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then chkCurve(2).Focus()
			If Index = 2 Then chkCurve(3).Focus()
			If Index = 3 Then chkCurve(4).Focus()
			If Index = 4 Then chkCurve(5).Focus()
			If Index = 5 Then chkCurve(1).Focus()
		End If
		' KeyChar is restored as it was read, and only a zero code marks the key handled.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' Toggling chkCustomerName enables cmdCode(118) only while the box is ticked, and it empties
	''' txtCustomerName in both cases, so a fresh tick starts with an empty company name default.
	''' </summary>
	Private Sub chkCustomerName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.CheckStateChanged
		'Adds/subtracts customer name to/from the setup string
		If chkCustomerName.CheckState Then
			cmdCode(118).Enabled = True
			txtCustomerName.Text = ""
		Else
			cmdCode(118).Enabled = False
			txtCustomerName.Text = ""
		End If

		' The block is built after the name box is emptied, so a ticked box writes ':ATTRLISTDEF='
		' with nothing after it until a name is typed and another rebuild runs.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		' The company name pair always sits after job name and before programmer, whatever order
		' the boxes were ticked in.
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub

	''' <summary>
	''' Focus entry sets cmdCode(118) to match the tick state, empties the name only when the box is
	''' unticked, and then rebuilds the setup block from the current text boxes.
	''' </summary>
	Private Sub chkCustomerName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCustomerName.Enter
		'Adds/subtracts customer name to/from the setup string
		If chkCustomerName.CheckState Then
			' Moving focus onto a ticked box keeps the customer name, so a name typed earlier is
			' still there when focus returns here.
			cmdCode(118).Enabled = True
		Else
			' Unticked, the button is disabled and the name cleared, so the name box is empty
			' before any later tick.
			cmdCode(118).Enabled = False
			txtCustomerName.Text = ""
		End If

		' When the box is ticked, the company name default written by this builder is the
		' current txtCustomerName text.
		Setup = "*-----------------------------------" & vbCrLf
		' This copy reads every listed box, not just the customer name, and must stay in step with
		' the other setup builders in this file.
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If chkProName.CheckState Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If chkSetupMat.CheckState Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If chkSetupThick.CheckState Then
			Setup = Setup & ":ATTRLIST=thickness" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupThickDefault.Text & vbCrLf
		End If
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If chkPartName.CheckState Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If chkCustomerName.CheckState Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If chkProgrammer.CheckState Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub

	''' <summary>
	''' On the Up or Down arrow key, focus jumps from the check box to txtCustomerName so the name can be
	''' typed next.
	''' </summary>
	Private Sub chkCustomerName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkCustomerName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Shift is computed as in chkCoord_KeyDown, with the modifier bits of KeyData shifted down
		' by 16 bits.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Up or Down sends focus to the name text box; the event is not marked handled.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
			txtCustomerName.Focus()
		End If
	End Sub

	''' <summary>
	''' Return moves focus from the customer name box to chkPartNumber, a single fixed step rather
	''' than a cycle within an array.
	''' </summary>
	Private Sub chkCustomerName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCustomerName.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkPartNumber.Focus()
		End If
		' The key is handed back unchanged, and only a code of 0 is suppressed.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

End Class
