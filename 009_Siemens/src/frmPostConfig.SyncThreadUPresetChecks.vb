' Keeps three generated text blocks in step with the form's check boxes: a setup attribute block
' in txtSetupCode, a tailstock operation block in txtOptionalCode and a threading operation block
' in txtSpecialCode. Each CheckStateChanged and Enter handler rebuilds its block from scratch. It
' reads every related check box and text box, not only the one that fired, so the output does not
' depend on the order in which boxes were toggled. The setup block is assembled in the form-level
' Setup string and then copied to txtSetupCode, so after any of the four setup handlers Setup
' holds the latest block. Ticking the start sync or U preset box first writes a default into its
' text box and then rebuilds, which is why that default appears in the block, and the KeyPress
' handlers move focus on Return so the boxes can be walked with the keyboard.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Ticking chkStartSync enables cmdCode(121) and always puts "100" in txtStartSync, replacing
	''' anything typed there; unticking disables the button and clears the box. Every test in these
	''' handlers compares against Unchecked, so an Indeterminate state counts as ticked.
	''' </summary>
	Private Sub chkStartSync_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkStartSync.CheckStateChanged
		If Not chkStartSync.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			cmdCode(121).Enabled = True
			' The default must be written before the block is built below, or the starting sync
			' entry would carry the previous text of the box.
			txtStartSync.Text = "100"
		Else
			cmdCode(121).Enabled = False
			' When unticked, the starting sync entry is left out of the block below, so the
			' cleared text is never emitted.
			txtStartSync.Text = ""
		End If
		
		' Setup is rebuilt from an empty start on every call: assigning the separator discards the
		' previous block, and the four fixed header lines follow. Each line ends in vbCrLf, so the
		' block uses CR LF line breaks throughout.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each ticked box adds a pair of lines, an ATTRLIST keyword and an ATTRLISTDEF copied
		' verbatim from its text box, in the fixed order below. An empty text box gives a bare
		' ":ATTRLISTDEF=" line, and an unticked box adds nothing.
		If Not chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If Not chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If Not chkSetupMat.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If Not chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If Not chkZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If Not chkXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If Not chkWPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If Not chkUPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If Not chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If Not chkPartNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If Not chkPartName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If Not chkCustomerName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If Not chkProgrammer.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If Not chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If Not chkDate.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		' Example: with only chkStartSync ticked, the block is ten lines: the separator, the four
		' header lines, ":ATTRLIST=starting sync number", ":ATTRLISTDEF=100", then the three
		' closing lines.
		If Not chkStartSync.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		If Not chkRevision.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The three closing lines are written whatever is ticked, so with no box ticked the block
		' still has its header and ATTREND, eight lines in all.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The text box is assigned only once, after the whole string is built, so it never shows a
		' half-built block.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Entering the checkbox while ticked puts "100" in txtStartSync only when it is empty, so a
	''' typed value is kept. The block is then rebuilt with the value in txtStartSync.
	''' </summary>
	Private Sub chkStartSync_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkStartSync.Enter
		If Not chkStartSync.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			' cmdCode(121) follows the tick state here as well, so focusing the box alone brings
			' the button in line with it.
			cmdCode(121).Enabled = True
			If txtStartSync.Text = "" Then txtStartSync.Text = "100"
		Else
			cmdCode(121).Enabled = False
			' When unticked, the box is cleared on entry too, matching the state the
			' CheckStateChanged handler leaves it in.
			txtStartSync.Text = ""
		End If
		
		' The block is built exactly as in chkStartSync_CheckStateChanged. A change to the
		' keywords or their order must be made in all four setup builders in this form to keep
		' their output in agreement.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If Not chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If Not chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If Not chkSetupMat.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If Not chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If Not chkZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If Not chkXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If Not chkWPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If Not chkUPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If Not chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If Not chkPartNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If Not chkPartName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If Not chkCustomerName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If Not chkProgrammer.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If Not chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If Not chkDate.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		' Here the starting sync entry reads the text left by the step above, which may be the
		' user's own value rather than 100.
		If Not chkStartSync.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		If Not chkRevision.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' KeyChar is turned into its character code so it can be compared with Keys.Return, whose
	''' value 13 is also the code of the carriage return character that the Enter key sends.
	''' </summary>
	Private Sub chkStartSync_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkStartSync.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Return moves focus to chkRevision, the box whose entry follows starting sync in the
		' setup block.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			'UPGRADE_WARNING: Form event chkStartSync.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
			chkRevision.Focus()
		End If
		' Writing KeyAscii back leaves the key as typed, because nothing above alters it. A code
		' of zero marks the event handled, so that key gets no further processing.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds the tailstock block in txtOptionalCode whenever any member of the chkTail array
	''' changes state. Only element 1 is read, so the result depends on element 1 alone, whichever
	''' element fired.
	''' </summary>
	Private Sub chkTail_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTail.CheckStateChanged
		Dim Index As Short = chkTail.GetIndex(eventSender)
		' Assigning the separator replaces the previous contents, and each later line is appended
		' through the Text property, so the box holds the finished block once the handler ends.
		txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Tailstock" & vbCrLf
		' Example: with element 1 ticked the block is four lines: separator, ":OPERID=Tailstock",
		' ":OPERLIST=tail stock", ":OPEREND". When element 1 is unticked, the OPERLIST line is
		' dropped and three lines remain.
		If Not chkTail.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & vbCrLf
		End If
		' OPEREND is always written, so the block is closed even when no option is listed.
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Entering any element of chkTail regenerates the same block as chkTail_CheckStateChanged,
	''' giving identical output for the same tick state.
	''' </summary>
	Private Sub chkTail_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTail.Enter
		Dim Index As Short = chkTail.GetIndex(eventSender)
		txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Tailstock" & vbCrLf
		If Not chkTail.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=tail stock" & vbCrLf
		End If
		txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Rebuilds the threading block in txtSpecialCode from the chkThread array. Elements 1 to 15
	''' each map to one OPERLIST keyword and are read in index order, so listed options always
	''' appear in that order, whichever element fired.
	''' </summary>
	Private Sub chkThread_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkThread.CheckStateChanged
		Dim Index As Short = chkThread.GetIndex(eventSender)
		' The separator assignment wipes the earlier block before anything is appended, and the
		' operation header follows it.
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf

		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_THREADING" & vbCrLf
		' Example: with only elements 2 and 3 ticked, the block is five lines: the separator,
		' ":OPERID=LATHE_THREADING", ":OPERLIST=abs inc", ":OPERLIST=coolant" and ":OPEREND".
		If Not chkThread.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If Not chkThread.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If Not chkThread.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If Not chkThread.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If Not chkThread.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If Not chkThread.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If Not chkThread.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If Not chkThread.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If Not chkThread.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		' Elements 10 to 15 cover sync numbers, tool change positions and gauge lengths. Each adds
		' one bare line when ticked, with no value attached, unlike the ATTRLIST and ATTRLISTDEF
		' pairs of the setup block.
		If Not chkThread.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If Not chkThread.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If Not chkThread.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If Not chkThread.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If Not chkThread.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If Not chkThread.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' OPEREND closes the block even when none of the fifteen elements is ticked, which leaves
		' three lines.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Builds the same block as chkThread_CheckStateChanged whenever any element gains focus.
	''' Changes to the keywords or their order must be mirrored in both handlers.
	''' </summary>
	Private Sub chkThread_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkThread.Enter
		Dim Index As Short = chkThread.GetIndex(eventSender)
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf

		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_THREADING" & vbCrLf
		If Not chkThread.Item(1).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		If Not chkThread.Item(2).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		If Not chkThread.Item(3).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		If Not chkThread.Item(4).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		If Not chkThread.Item(5).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		If Not chkThread.Item(6).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		If Not chkThread.Item(7).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		If Not chkThread.Item(8).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		If Not chkThread.Item(9).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		If Not chkThread.Item(10).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool sync number" & vbCrLf
		End If
		If Not chkThread.Item(11).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=end sync number" & vbCrLf
		End If
		If Not chkThread.Item(12).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		If Not chkThread.Item(13).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		If Not chkThread.Item(14).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		If Not chkThread.Item(15).CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Return moves focus from element n to element n + 1, and from element 15 back to element 1,
	''' so repeated Return presses cycle through the fifteen options.
	''' </summary>
	Private Sub chkThread_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkThread.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Index identifies which element of the array raised the key press, and the tests below
		' choose the focus target from it.
		Dim Index As Short = chkThread.GetIndex(eventSender)
		' At most one of the Index tests below can match; an index outside 1 to 15 matches none,
		' and focus stays where it is.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			If Index = 1 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(2).Focus()
			End If
			If Index = 2 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(3).Focus()
			End If
			If Index = 3 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(4).Focus()
			End If
			If Index = 4 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(5).Focus()
			End If
			If Index = 5 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(6).Focus()
			End If
			If Index = 6 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(7).Focus()
			End If
			If Index = 7 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(8).Focus()
			End If
			If Index = 8 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(9).Focus()
			End If
			If Index = 9 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(10).Focus()
			End If
			If Index = 10 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(11).Focus()
			End If
			If Index = 11 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(12).Focus()
			End If
			If Index = 12 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(13).Focus()
			End If
			If Index = 13 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(14).Focus()
			End If
			If Index = 14 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(15).Focus()
			End If
			' Element 15 wraps round to element 1 rather than leaving the group.
			If Index = 15 Then
				'UPGRADE_WARNING: Form event chkThread.KeyPress has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="85498926-AFC1-45B4-BC33-0A0060135EC6"'
				chkThread.Item(1).Focus()
			End If
		End If
		' As in chkStartSync_KeyPress, the key passes through unchanged and a zero code is
		' swallowed.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Ticking chkUPreset always writes "-10" into txtUPreset, overwriting any typed value, and
	''' unticking clears it. Unlike the start sync box, no button is enabled or disabled here.
	''' </summary>
	Private Sub chkUPreset_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUPreset.CheckStateChanged
		If Not chkUPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			txtUPreset.Text = "-10"
		Else
			txtUPreset.Text = ""
		End If
		
		' The setup block is rebuilt from every setup box, not only U preset, in the same order
		' and format as chkStartSync_CheckStateChanged.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If Not chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If Not chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If Not chkSetupMat.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If Not chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If Not chkZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If Not chkXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If Not chkWPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		' Example: with chkZPreset and chkUPreset ticked and txtZPreset holding "5", the entries
		' run ":ATTRLIST=z preset", ":ATTRLISTDEF=5", ":ATTRLIST=u preset", ":ATTRLISTDEF=-10",
		' because z preset is tested first.
		If Not chkUPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If Not chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If Not chkPartNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If Not chkPartName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If Not chkCustomerName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If Not chkProgrammer.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If Not chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If Not chkDate.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If Not chkStartSync.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		If Not chkRevision.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Every setup handler ends by copying the rebuilt block into the same text box, so
		' whichever ran last decides what txtSetupCode shows.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' As with chkStartSync_Enter, entering this box while ticked puts "-10" in txtUPreset only
	''' when it is empty, and rebuilds the setup block.
	''' </summary>
	Private Sub chkUPreset_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkUPreset.Enter
		If Not chkUPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			If txtUPreset.Text = "" Then txtUPreset.Text = "-10"
		Else
			' When unticked, the text is cleared on entry, so stale text from an earlier tick is
			' not kept in the box.
			txtUPreset.Text = ""
		End If
		
		' This is the same setup block, built again on entry with the value in
		' txtUPreset.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If Not chkSetupProNum.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		If Not chkProName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=program id" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
		End If
		If Not chkSetupMat.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=material" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
		End If
		If Not chkCoord.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If Not chkZPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If Not chkXPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If Not chkWPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		' Because the default is filled in only when txtUPreset is empty, a value the user typed,
		' such as "-12.5", is kept and written here.
		If Not chkUPreset.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If Not chkMaxrpm.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
		End If
		If Not chkPartNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
		End If
		If Not chkPartName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=job name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
		End If
		If Not chkCustomerName.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=company name" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
		End If
		If Not chkProgrammer.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
		End If
		If Not chkOperationNumber.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If Not chkDate.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If Not chkStartSync.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		If Not chkRevision.CheckState = System.Windows.Forms.CheckState.Unchecked Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Return moves focus to chkOperationNumber; other keys pass through, and a zero code is marked
	''' handled, as in the other KeyPress handlers.
	''' </summary>
	Private Sub chkUPreset_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkUPreset.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkOperationNumber.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
