' Builds configuration text blocks from the tick state of check boxes on the post configuration
' form, and lets the keyboard move focus between those boxes. Each builder starts from an empty
' string, reads every box it covers, and writes the result to one display box: the misc operation
' list to txtTurningCode, the number format flags to txtHeaderCode, the setup attribute list to
' txtSetupCode and the program stop block to txtAttachCode. The setup and stop text pass through
' the form-level fields Setup and AttachCW, which are declared outside these handlers. Some blocks
' are rebuilt when focus enters a box rather than when a tick changes. Pressing Return moves focus
' forward through a control array and wraps from the last box back to the first.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus enters any box of the chkMisc array, not on a tick change, and rereads all
    ''' fifteen boxes whichever one fired.
    ''' </summary>
    Private Sub chkMisc_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMisc.Enter
        Dim Index As Short = chkMisc.GetIndex(eventSender)
        ' This first assignment replaces the old text, so the lines below append to a fresh block
        ' that starts with the dashed separator.
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_MISC" & vbCrLf
        ' With Option Strict Off, CheckState is used as a condition: Unchecked (0) counts as
        ' False, and Checked and Indeterminate both count as True. Lines are added in index order,
        ' so ticking only boxes 3 and 10 gives the separator, OPERID, "coolant", "work coord" and
        ' then OPEREND.
        If chkMisc.Item(1).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If chkMisc.Item(2).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If chkMisc.Item(3).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        If chkMisc.Item(4).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If chkMisc.Item(5).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If chkMisc.Item(6).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If chkMisc.Item(7).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If chkMisc.Item(8).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If chkMisc.Item(9).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If chkMisc.Item(10).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=work coord" & vbCrLf
        If chkMisc.Item(11).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=sub work coord" & vbCrLf
        If chkMisc.Item(12).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If chkMisc.Item(13).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkMisc.Item(14).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If chkMisc.Item(15).CheckState Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        ' OPEREND is always appended, so with no box ticked the block is just the separator, the
        ' OPERID line and this line.
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub

	''' <summary>
	''' Return moves focus along chkMisc from 1 to 2 and on to 15, then back to 1; any other key
	''' passes through to the box.
	''' </summary>
	Private Sub chkMisc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMisc.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkMisc.GetIndex(eventSender)
		' Keys.Return has the value 13, the same as the carriage return character code, so the
		' code taken from KeyChar can be compared with the Keys value directly.
		If KeyAscii = System.Windows.Forms.Keys.Return Then 
			If Index = 1 Then chkMisc.Item(2).Focus()
			If Index = 2 Then chkMisc.Item(3).Focus()
			If Index = 3 Then chkMisc.Item(4).Focus()
			If Index = 4 Then chkMisc.Item(5).Focus()
			If Index = 5 Then chkMisc.Item(6).Focus()
			If Index = 6 Then chkMisc.Item(7).Focus()
			If Index = 7 Then chkMisc.Item(8).Focus()
			If Index = 8 Then chkMisc.Item(9).Focus()
			If Index = 9 Then chkMisc.Item(10).Focus()
			If Index = 10 Then chkMisc.Item(11).Focus()
			If Index = 11 Then chkMisc.Item(12).Focus()
			If Index = 12 Then chkMisc.Item(13).Focus()
			If Index = 13 Then chkMisc.Item(14).Focus()
			If Index = 14 Then chkMisc.Item(15).Focus()
			If Index = 15 Then chkMisc.Item(1).Focus()
		End If
		' The character is written back unchanged; only a code of 0 (the null character) marks the
		' event handled, so the box ignores that key.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Rebuilds the header flags whenever any of the three boxes changes. It always emits exactly
    ''' three lines in the order LEADING, TRAILING, DECIMAL; for example, ticking boxes 1 and 3
    ''' gives LEADING=TRUE, TRAILING=FALSE, DECIMAL=TRUE.
    ''' </summary>
    Private Sub chkNumFormat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNumFormat.CheckStateChanged
        Dim Index As Short = chkNumFormat.GetIndex(eventSender)
        ' Clearing first is needed because each line below appends to the existing text.
        txtHeaderCode.Text = ""
        If chkNumFormat.Item(1).CheckState Then txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf Else txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
        If chkNumFormat.Item(2).CheckState Then txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf Else txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
        If chkNumFormat.Item(3).CheckState Then txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf Else txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
    End Sub

    ''' <summary>
    ''' This is the same three-line build, run when focus enters one of the boxes, so it must stay
    ''' identical to the CheckStateChanged version.
    ''' </summary>
    Private Sub chkNumFormat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNumFormat.Enter
        Dim Index As Short = chkNumFormat.GetIndex(eventSender)
        txtHeaderCode.Text = ""
        If chkNumFormat.Item(1).CheckState Then txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf Else txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
        If chkNumFormat.Item(2).CheckState Then txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf Else txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
        If chkNumFormat.Item(3).CheckState Then txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf Else txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
    End Sub
	
	''' <summary>
	''' Return cycles focus through chkNumFormat from 1 to 2 to 3 and back to 1; key codes are
	''' otherwise handled as in chkMisc_KeyPress.
	''' </summary>
	Private Sub chkNumFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkNumFormat.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkNumFormat.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then 
			If Index = 1 Then chkNumFormat.Item(2).Focus()
			If Index = 2 Then chkNumFormat.Item(3).Focus()
			If Index = 3 Then chkNumFormat.Item(1).Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Ticking the box enables cmdCode(120) and sets the operation number to "1", overwriting any
    ''' typed value. Clearing it disables the button and empties the number. The setup attribute
    ''' block is then rebuilt into Setup and shown in txtSetupCode.
    ''' </summary>
    Private Sub chkOperationNumber_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.CheckStateChanged
        ' In a single-line If, every colon-separated statement after Then, up to Else, belongs to
        ' the Then part, and those after Else belong to the Else part. The button and the text
        ' therefore switch together.
        If chkOperationNumber.CheckState Then cmdCode.Item(120).Enabled = True : txtOperationNumber.Text = "1" Else cmdCode.Item(120).Enabled = False : txtOperationNumber.Text = ""
        ' Setup is reset here, so the block reflects only the boxes' current state and not any
        ' earlier build.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' By the same single-line If rule, the ATTRLIST name line and its ATTRLISTDEF default line
        ' are both skipped when the box is clear, so they always come as a pair. The default is
        ' the raw text of the matching text box: program number ticked with "1000" in
        ' txtSetupProDefault gives ":ATTRLIST=program number" then ":ATTRLISTDEF=1000", and an
        ' empty box leaves nothing after the "=".
        If chkSetupProNum.CheckState Then Setup = Setup & ":ATTRLIST=program number" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        If chkProName.CheckState Then Setup = Setup & ":ATTRLIST=program id" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        If chkSetupMat.CheckState Then Setup = Setup & ":ATTRLIST=material" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        If chkCoord.CheckState Then Setup = Setup & ":ATTRLIST=chord length" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        If chkRear1MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        If chkRear1SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        If chkRear1MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        If chkRear1SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        ' The Front preset boxes emit "w" names for their Z boxes and "u" names for their X boxes,
        ' where the Rear boxes emit "z" and "x".
        If chkFront1MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        If chkFront1SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        If chkFront1MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        If chkFront1SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        If chkRear2MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        If chkRear2SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        If chkRear2MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        If chkRear2SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        If chkFront2MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        If chkFront2SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        If chkFront2MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        If chkFront2SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
        If chkMaxrpm.CheckState Then Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        If chkPartNumber.CheckState Then Setup = Setup & ":ATTRLIST=part number" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        If chkPartName.CheckState Then Setup = Setup & ":ATTRLIST=job name" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        If chkCustomerName.CheckState Then Setup = Setup & ":ATTRLIST=company name" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        If chkProgrammer.CheckState Then Setup = Setup & ":ATTRLIST=programmer" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        ' This reads txtOperationNumber after the first statement of this handler has set it, so
        ' when the box is ticked the default here is always "1".
        If chkOperationNumber.CheckState Then Setup = Setup & ":ATTRLIST=operation description" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        If chkDate.CheckState Then Setup = Setup & ":ATTRLIST=date" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        If chkRevision.CheckState Then Setup = Setup & ":ATTRLIST=revision" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        ' The three trailer lines are fixed. With no box ticked, the block is just the five header
        ' lines followed by these three.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' This is the same build as chkOperationNumber_CheckStateChanged, run when focus arrives. The
    ''' two must be edited together or the text will depend on which event ran last. When the box is
    ''' ticked, txtOperationNumber is set to "1" only if it is empty, so a typed number is kept.
    ''' </summary>
    Private Sub chkOperationNumber_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperationNumber.Enter
        ' The Else part empties txtOperationNumber even when a number was typed, just as the
        ' CheckStateChanged handler does.
        If chkOperationNumber.CheckState Then cmdCode.Item(120).Enabled = True : txtOperationNumber.Text = IIf(txtOperationNumber.Text = "", "1", txtOperationNumber.Text) Else cmdCode.Item(120).Enabled = False : txtOperationNumber.Text = ""
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        If chkSetupProNum.CheckState Then Setup = Setup & ":ATTRLIST=program number" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        If chkProName.CheckState Then Setup = Setup & ":ATTRLIST=program id" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        If chkSetupMat.CheckState Then Setup = Setup & ":ATTRLIST=material" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        If chkCoord.CheckState Then Setup = Setup & ":ATTRLIST=chord length" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        If chkRear1MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
        If chkRear1SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        If chkRear1MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        If chkRear1SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        If chkFront1MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        If chkFront1SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        If chkFront1MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        If chkFront1SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        If chkRear2MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        If chkRear2SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        If chkRear2MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        If chkRear2SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        If chkFront2MainZPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        If chkFront2SubZPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        If chkFront2MainXPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        If chkFront2SubXPreset.CheckState Then Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
        If chkMaxrpm.CheckState Then Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        If chkPartNumber.CheckState Then Setup = Setup & ":ATTRLIST=part number" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        If chkPartName.CheckState Then Setup = Setup & ":ATTRLIST=job name" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        If chkCustomerName.CheckState Then Setup = Setup & ":ATTRLIST=company name" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        If chkProgrammer.CheckState Then Setup = Setup & ":ATTRLIST=programmer" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        ' Because the first statement of this handler ran before this line, the default is the
        ' kept typed number, or "1" when the text was empty.
        If chkOperationNumber.CheckState Then Setup = Setup & ":ATTRLIST=operation description" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        If chkDate.CheckState Then Setup = Setup & ":ATTRLIST=date" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        If chkRevision.CheckState Then Setup = Setup & ":ATTRLIST=revision" & vbCrLf : Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub
	
    ''' <summary>
    ''' Pressing the Up or Down arrow on this box moves focus to txtOperationNumber; other keys are
    ''' left alone.
    ''' </summary>
    Private Sub chkOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkOperationNumber.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 drops the key code bits of KeyData and keeps the modifier
        ' bits, so Shift gives 1, Control 2 and Alt 4. For example, Ctrl+Down is &H20028, which
        ' gives 2.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtOperationNumber.Focus()
    End Sub

	''' <summary>
	''' Return jumps to chkMaxrpm, which is a separate box and not part of an array.
	''' </summary>
	Private Sub chkOperationNumber_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperationNumber.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			chkMaxrpm.Focus
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Only the label for the box that fired is updated: box 1 shows M00 on lblProStop and box 2
    ''' shows M01 on lblOptStop. The stop block is then rebuilt from both boxes.
    ''' </summary>
    Private Sub chkOperCW_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOperCW.CheckStateChanged
		Dim Index As Short = chkOperCW.GetIndex(eventSender)
		If Index = 1 Then
			If chkOperCW.Item(1).CheckState Then
				lblProStop.Text = "M00"
			Else
				lblProStop.Text = ""
			End If
		End If
		If Index = 2 Then
			If chkOperCW.Item(2).CheckState Then
				lblOptStop.Text = "M01"
			Else
				lblOptStop.Text = ""
			End If
		End If
		' AttachCW stays empty unless a box is ticked, so clearing both boxes empties
		' txtAttachCode.
		AttachCW = ""
		' Or works bitwise on the two CheckState values (0, 1 or 2), and any nonzero result counts
		' as True. For example, 1 Or 0 = 1 includes the block, while 0 Or 0 = 0 leaves it out.
		If (chkOperCW.Item(1).CheckState Or chkOperCW.Item(2).CheckState) Then
			AttachCW = ""
			' The block is the same four lines whether box 1, box 2 or both are ticked.
			AttachCW = "*----------------------------------------------------------" & vbCrLf
			AttachCW = AttachCW & ":OPERID=Post Program Stop" & vbCrLf
			AttachCW = AttachCW & ":OPERLIST=tape output" & vbCrLf
			AttachCW = AttachCW & ":OPEREND" & vbCrLf
        End If
        txtAttachCode.Text = AttachCW
    End Sub

	''' <summary>
	''' This handler has no Return navigation; it only swallows a zero key code, as in
	''' chkMisc_KeyPress.
	''' </summary>
	Private Sub chkOperCW_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkOperCW.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkOperCW.GetIndex(eventSender)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
End Class
