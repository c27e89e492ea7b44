' Event handlers rebuild the generated text blocks that the form shows in three boxes whenever a
' related checkbox changes state or gains focus: txtSetupCode, txtTurningCode and txtHeaderCode.
' Each rebuild starts over from the current checkbox states and text-box contents rather than
' editing the previous output. So the shown text depends only on the form's state at the moment of
' the latest event. The setup block is first assembled in the form's Setup member and then copied
' into txtSetupCode, while the other two blocks are written straight into their boxes. The
' KeyPress handlers move focus on Return, either to a fixed next control or around a control array
' in a cycle.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Ticking always puts 3000 into the maximum rpm box, replacing anything typed, and unticking
    ''' always empties it. The box is updated before the setup block is rebuilt, so the maximum rpm
    ''' entry carries the new value. For example, if only this box is ticked, the block is the five
    ''' header lines, then ":ATTRLIST=maximum rpm" and ":ATTRLISTDEF=3000", then the three closing
    ''' lines.
    ''' </summary>
    Private Sub chkMaxrpm_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMaxrpm.CheckStateChanged
		' Option Strict Off lets a CheckState be tested as a Boolean here. Unchecked (0) is False,
		' and both Checked and Indeterminate are True, so an indeterminate box counts as ticked.
		If chkMaxrpm.CheckState Then
			txtMaxrpm.Text = "3000"
		Else
			txtMaxrpm.Text = ""
		End If
		
		' Setup is assigned here rather than appended to, so the block from any earlier event is
		' discarded and rebuilt in full.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each ticked item adds a pair of lines: ATTRLIST naming the item and ATTRLISTDEF carrying
		' its text box's current text, which may be empty. The order of these tests fixes the
		' order of items in the output.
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
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If chkXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If chkWPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If chkUPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		' This test runs after the box was filled or cleared above, so a ticked box always
		' contributes its current value, which is 3000 straight after ticking.
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
		If chkStartSync.CheckState Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		' The three closing lines are written even when no item is ticked. The block then has just
		' eight lines: the separator, four header lines and these three.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' Only this assignment puts the block on screen. Setup still holds the same text
		' afterwards for any other code in the form that reads it.
		txtSetupCode.Text = Setup
	End Sub
	
    ''' <summary>
    ''' Focus entering the box rebuilds the same block and puts the default 3000 into an empty
    ''' maximum rpm box while ticked, keeping a typed value. The setup block is built
    ''' identically here, in chkMaxrpm_CheckStateChanged and in
    ''' chkOperationNumber_CheckStateChanged. The copies must keep the same items in the same order,
    ''' or txtSetupCode will depend on which handler ran last.
    ''' </summary>
    Private Sub chkMaxrpm_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMaxrpm.Enter
        ' The explicit CBool gives the same truth value as the implicit tests in
        ' chkMaxrpm_CheckStateChanged, so Indeterminate also counts as ticked here.
        If CBool(chkMaxrpm.CheckState) Then
            If txtMaxrpm.Text = "" Then txtMaxrpm.Text = "3000"
        Else
            ' When the box is unticked, every focus entry empties it, so text typed into it while
            ' unticked does not survive the next visit.
            txtMaxrpm.Text = ""
        End If

        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Convert.ToBoolean works on the enum's underlying value, so any nonzero state counts as
        ' ticked, matching the tests in the CheckStateChanged handlers.
        If Convert.ToBoolean(chkSetupProNum.CheckState) Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkProName.CheckState) Then
            Setup = Setup & ":ATTRLIST=program id" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProName.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkSetupMat.CheckState) Then
            Setup = Setup & ":ATTRLIST=material" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtSetupMatDefault.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkCoord.CheckState) Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkZPreset.CheckState) Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkXPreset.CheckState) Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkWPreset.CheckState) Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkUPreset.CheckState) Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkMaxrpm.CheckState) Then
            Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkPartNumber.CheckState) Then
            Setup = Setup & ":ATTRLIST=part number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartNumber.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkPartName.CheckState) Then
            Setup = Setup & ":ATTRLIST=job name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtPartName.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkCustomerName.CheckState) Then
            Setup = Setup & ":ATTRLIST=company name" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCustomerName.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkProgrammer.CheckState) Then
            Setup = Setup & ":ATTRLIST=programmer" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtProgrammer.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkOperationNumber.CheckState) Then
            Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkDate.CheckState) Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkStartSync.CheckState) Then
            Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
        End If
        If Convert.ToBoolean(chkRevision.CheckState) Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Focus entry and a state change both end here with the full block rebuilt, so whichever
        ' event came last decides the text.
        txtSetupCode.Text = Setup
	End Sub
	
	
    ''' <summary>
    ''' Return moves focus from the maximum rpm box to chkPartNumber, which is the next item in the
    ''' setup block's order. Other keys pass through unchanged.
    ''' </summary>
    Private Sub chkMaxrpm_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMaxrpm.KeyPress
        Dim KeyAscii As Short = Microsoft.VisualBasic.Asc(eventArgs.KeyChar)
        ' Keys.Return has the value 13, the carriage-return character code, so the character code
        ' from Asc can be compared with it directly.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkPartNumber.Focus()
        End If
        ' KeyAscii is never changed, so the same character is written back. Handled is set only
        ' for a null character, which means Return itself is not suppressed.
        eventArgs.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
    ''' <summary>
    ''' Rebuilds the lathe miscellaneous block from elements 1 through 15 of the chkMisc array
    ''' whenever any of them changes. Each ticked element adds one OPERLIST line in index order,
    ''' between the OPERID line and OPEREND. For example, with only elements 3 and 5 ticked, the
    ''' block is the separator, ":OPERID=LATHE_MISC", "coolant", "direct rpm" and ":OPEREND".
    ''' </summary>
    Private Sub chkMisc_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMisc.CheckStateChanged
        Dim Index As Short = chkMisc.GetIndex(eventSender)
        ' Assigning rather than appending clears whatever the box held, including hand edits,
        ' before the block is rebuilt. Each later line updates the box's Text immediately.
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_MISC" & vbCrLf
        ' These are plain checks on each element in turn, unlike the Return handling in
        ' chkMisc_KeyPress. Several elements can be ticked at once, and each adds its own line.
        If chkMisc(1).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        End If
        If chkMisc(2).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkMisc(3).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkMisc(4).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        End If
        If chkMisc(5).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        End If
        If chkMisc(6).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        End If
        If chkMisc(7).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        End If
        If chkMisc(8).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        End If
        If chkMisc(9).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        End If
        If chkMisc(10).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        End If
        If chkMisc(11).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
        End If
        If chkMisc(12).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        End If
        If chkMisc(13).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkMisc(14).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        End If
        If chkMisc(15).CheckState Then
            txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        End If
        ' OPEREND is written even with nothing ticked, leaving a three-line block: the separator,
        ' the OPERID line and OPEREND.
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
	
    ''' <summary>
    ''' Produces exactly the same text as chkMisc_CheckStateChanged. Any item added, removed or
    ''' reordered there must be changed here in the same way, or the box will depend on which event
    ''' fired last.
    ''' </summary>
    Private Sub chkMisc_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkMisc.Enter
        Dim Index As Short = chkMisc.GetIndex(eventSender)
        txtTurningCode.Text = "*-----------------------------------" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPERID=LATHE_MISC" & vbCrLf
        If CBool(chkMisc(1).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool tip center" & vbCrLf
        If CBool(chkMisc(2).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=abs inc" & vbCrLf
        If CBool(chkMisc(3).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=coolant" & vbCrLf
        If CBool(chkMisc(4).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=spindle range" & vbCrLf
        If CBool(chkMisc(5).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=direct rpm" & vbCrLf
        If CBool(chkMisc(6).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool offset" & vbCrLf
        If CBool(chkMisc(7).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If CBool(chkMisc(8).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If CBool(chkMisc(9).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=parts catcher" & vbCrLf
        If CBool(chkMisc(10).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=tool sync number" & vbCrLf
        If CBool(chkMisc(11).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=end sync number" & vbCrLf
        If CBool(chkMisc(12).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If CBool(chkMisc(13).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If CBool(chkMisc(14).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If CBool(chkMisc(15).CheckState) Then txtTurningCode.Text = txtTurningCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtTurningCode.Text = txtTurningCode.Text & ":OPEREND" & vbCrLf
    End Sub
	
    ''' <summary>
    ''' Return moves focus to the next element of chkMisc, and element 15 wraps round to element 1.
    ''' Focus does not change Index, so at most one of these tests matches. An index outside 1 to 15
    ''' moves focus nowhere.
    ''' </summary>
    Private Sub chkMisc_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkMisc.KeyPress
        Dim KeyAscii As Short = Microsoft.VisualBasic.Asc(eventArgs.KeyChar)
        Dim Index As Short = chkMisc.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then chkMisc(2).Focus()
            If Index = 2 Then chkMisc(3).Focus()
            If Index = 3 Then chkMisc(4).Focus()
            If Index = 4 Then chkMisc(5).Focus()
            If Index = 5 Then chkMisc(6).Focus()
            If Index = 6 Then chkMisc(7).Focus()
            If Index = 7 Then chkMisc(8).Focus()
            If Index = 8 Then chkMisc(9).Focus()
            If Index = 9 Then chkMisc(10).Focus()
            If Index = 10 Then chkMisc(11).Focus()
            If Index = 11 Then chkMisc(12).Focus()
            If Index = 12 Then chkMisc(13).Focus()
            If Index = 13 Then chkMisc(14).Focus()
            If Index = 14 Then chkMisc(15).Focus()
            If Index = 15 Then chkMisc(1).Focus()
        End If
        ' The character is written back unchanged, and Handled is set only for a null character,
        ' so Return still reaches the control after focus has moved.
        eventArgs.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
    ''' <summary>
    ''' Rebuilds the number-format header from elements 1 to 3 of chkNumFormat. Unlike the other
    ''' blocks, it always has exactly three lines and no separator, and each flag is written as TRUE
    ''' when its box is ticked and FALSE otherwise. For example, with only element 2 ticked, the
    ''' lines are LEADING=FALSE, TRAILING=TRUE and DECIMAL=FALSE.
    ''' </summary>
    Private Sub chkNumFormat_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkNumFormat.CheckStateChanged
        Dim Index As Short = chkNumFormat.GetIndex(eventSender)
        ' Clearing first means the box ends up holding only these three lines, and any other text
        ' in it is lost.
        txtHeaderCode.Text = ""
        If chkNumFormat(1).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
        End If
        If chkNumFormat(2).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
        End If
        If chkNumFormat(3).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
        End If
    End Sub
	
    ''' <summary>
    ''' Gives the same three lines as chkNumFormat_CheckStateChanged. The two must list the same
    ''' flags in the same order.
    ''' </summary>
    Private Sub chkNumFormat_Enter(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkNumFormat.Enter
        Dim Index As Short = chkNumFormat.GetIndex(eventSender)
        txtHeaderCode.Text = ""
        If chkNumFormat(1).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":LEADING=FALSE" & vbCrLf
        End If
        If chkNumFormat(2).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":TRAILING=FALSE" & vbCrLf
        End If
        If chkNumFormat(3).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":DECIMAL=FALSE" & vbCrLf
        End If
    End Sub
	
    ''' <summary>
    ''' Return cycles focus through the three format boxes: 1 goes to 2, 2 goes to 3, and 3 goes
    ''' back to 1.
    ''' </summary>
    Private Sub chkNumFormat_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkNumFormat.KeyPress
        Dim KeyAscii As Short = Microsoft.VisualBasic.Asc(eventArgs.KeyChar)
        Dim Index As Short = chkNumFormat.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then chkNumFormat(2).Focus()
            If Index = 2 Then chkNumFormat(3).Focus()
            If Index = 3 Then chkNumFormat(1).Focus()
        End If
        ' KeyAscii is unchanged, so the key passes through as is. Only a null character is marked
        ' as handled.
        eventArgs.KeyChar = Microsoft.VisualBasic.Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
			
    ''' <summary>
    ''' Ticking enables cmdCode(120) and sets the operation box to 1, while unticking disables the
    ''' button and empties the box. The enabled state of the button follows this checkbox. The setup
    ''' block is then rebuilt with the same item list and order as in the maximum rpm handlers.
    ''' </summary>
    Private Sub chkOperationNumber_CheckStateChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles chkOperationNumber.CheckStateChanged
        If chkOperationNumber.CheckState Then
            cmdCode(120).Enabled = True
            ' A typed value is replaced by 1 each time the box is ticked.
            txtOperationNumber.Text = "1"
        Else
            cmdCode(120).Enabled = False
            txtOperationNumber.Text = ""
        End If
		
		' Setup is reassigned here too, so this handler replaces whatever block an earlier handler
		' built.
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
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		If chkZPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZPreset.Text & vbCrLf
		End If
		If chkXPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXPreset.Text & vbCrLf
		End If
		If chkWPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtWPreset.Text & vbCrLf
		End If
		If chkUPreset.CheckState Then
			Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtUPreset.Text & vbCrLf
		End If
		If chkMaxrpm.CheckState Then
			Setup = Setup & ":ATTRLIST=maximum rpm" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtMaxrpm.Text & vbCrLf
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
		' This check runs after the operation box was set or cleared above, so ticking produces
		' ":ATTRLISTDEF=1" for the operation description entry.
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkStartSync.CheckState Then
			Setup = Setup & ":ATTRLIST=starting sync number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtStartSync.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' After this assignment txtSetupCode shows the block built from the state left by this
		' event, overwriting the text from any earlier handler.
		txtSetupCode.Text = Setup
    End Sub
End Class
