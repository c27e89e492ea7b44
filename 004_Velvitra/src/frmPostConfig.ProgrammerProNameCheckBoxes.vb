' Keeps generated keyword text in step with the check boxes on the post configuration form. Each
' CheckStateChanged or Enter handler reads the current state of many check boxes and their default
' text boxes, then rebuilds a whole block of colon-prefixed lines from scratch. The programmer and
' program id handlers build the setup attribute list in the shared Setup field and show it in
' txtSetupCode. The program stop handler builds the Attach field for txtAttachCode, and the
' reaming handlers write straight into txtBoreCode. Each handler updates its own related controls
' (button enabling, default text, stop label) before building the block, so the new values appear
' in the output, while the KeyDown and KeyPress handlers only move focus.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Checking or unchecking the box enables or disables cmdCode(119) and empties txtProgrammer in
	''' both cases. Straight after checking, the programmer entry is therefore written as
	''' ':ATTRLISTDEF=' with nothing after the equals sign. The Setup text is then rebuilt from all
	''' the setup check boxes tested below, not just this one.
	''' </summary>
	Private Sub chkProgrammer_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.CheckStateChanged
		' With Option Strict Off the CheckState enum converts to Boolean: Unchecked (0) is False,
		' while Checked (1) and Indeterminate (2) both count as on. The same conversion applies to
		' each CheckState test in this file.
		If chkProgrammer.CheckState Then
            cmdCode(119).Enabled = True
            txtProgrammer.Text = ""
        Else
            cmdCode(119).Enabled = False
            txtProgrammer.Text = ""
		End If
        ' Setup is reassigned rather than appended to, so the block from any earlier handler is
        ' discarded and rebuilt in full. The dashed line opens the block, and the four header
        ' lines that follow are written whatever boxes are checked.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Each checked box adds an ATTRLIST line naming the entry and an ATTRLISTDEF line carrying
        ' its text box's current text. The entries come in this fixed order whichever box raised
        ' the event. For example, with only chkSetupMat checked and 'steel' in txtSetupMatDefault,
        ' the block holds just ':ATTRLIST=material' and ':ATTRLISTDEF=steel' between header and
        ' footer.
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
        ' This test reads chkProgrammer after the clearing above, so the entry for the box that
        ' raised the event reflects its new state and an empty default.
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
        ' chkMinMax is used here as a control array indexed 1 to 6 in the order x min, x max, y
        ' min, y max, z min, z max; reordering these tests changes the order of the output lines.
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
        ' The three footer lines close the block. With no entry box checked, the result is only
        ' the dashed line, the four header lines and these three lines, with no ATTRLIST lines at
        ' all.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The block is shown in txtSetupCode, and the Setup field keeps the same text after the
        ' handler returns.
        txtSetupCode.Text = Setup
	End Sub
	
	
	''' <summary>
	''' Runs when focus moves onto the check box and rebuilds the same setup block, so the output
	''' picks up edits made in the default text boxes since the last rebuild. Unlike the
	''' CheckStateChanged handler, a checked box leaves txtProgrammer as typed, so the programmer
	''' default keeps its text; only an unchecked box clears it.
	''' </summary>
	Private Sub chkProgrammer_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProgrammer.Enter
		If chkProgrammer.CheckState Then
            cmdCode(119).Enabled = True
        Else
            cmdCode(119).Enabled = False
            txtProgrammer.Text = ""
		End If
        ' Same block layout and entry order as in chkProgrammer_CheckStateChanged; a change to the
        ' format has to be made in each handler that builds Setup for their outputs to stay
        ' identical.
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
    ''' Up and Down arrows send focus to txtProgrammer, the text box that holds this entry's
    ''' default.
    ''' </summary>
    Private Sub chkProgrammer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProgrammer.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData carries the modifier flags above the key code (Shift &H10000, Control &H20000,
        ' Alt &H40000), so integer division by &H10000 leaves them as 1, 2 and 4. For Shift+Up,
        ' KeyData is 65536 + 38 = 65574 and this gives 1.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' KeyCode is the key without modifiers, so Shift+Up or Ctrl+Down also move focus; Or
        ' evaluates both comparisons.
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtProgrammer.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Pressing Enter moves focus to chkOperationNumber, the box for the entry that follows
    ''' programmer in the setup block.
    ''' </summary>
    Private Sub chkProgrammer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProgrammer.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter arrives as a carriage return, character code 13, which is also the value of
        ' Keys.Return, so the Short from Asc can be compared with the enum directly.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkOperationNumber.Focus()
        End If
        ' The character is written back unchanged. Handled is set only when its code is 0, and in
        ' that case the check box does not process the keystroke.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checking the box enables cmdCode(114) and puts '1' into txtProName; unchecking disables the
    ''' button and empties the text box. Both steps happen before the block is built, so a freshly
    ''' checked box yields ':ATTRLIST=program id' followed by ':ATTRLISTDEF=1'.
    ''' </summary>
    Private Sub chkProName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.CheckStateChanged
        If chkProName.CheckState Then
            cmdCode(114).Enabled = True
        Else
            cmdCode(114).Enabled = False
        End If
        If chkProName.CheckState Then
            txtProName.Text = "1"
        Else
            txtProName.Text = ""
        End If
        ' The rebuilt block is the same one chkProgrammer builds, so toggling program id also
        ' refreshes every other checked entry from its current text box.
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
    ''' On focus entry the box's state is applied again. While the box is checked, txtProName is
    ''' reset to '1', replacing anything typed since it was checked, and the setup block is then
    ''' rebuilt with that value.
    ''' </summary>
    Private Sub chkProName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProName.Enter
        If chkProName.CheckState Then
            cmdCode(114).Enabled = True
        Else
            cmdCode(114).Enabled = False
        End If
        If chkProName.CheckState Then
            txtProName.Text = "1"
        Else
            txtProName.Text = ""
        End If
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
    ''' Up and Down arrows send focus to txtProName; the modifier split works as in
    ''' chkProgrammer_KeyDown.
    ''' </summary>
    Private Sub chkProName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkProName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then
            txtProName.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Enter moves focus to chkSetupMat, the box for the entry that follows program id in the setup
    ''' block; other keys pass through unchanged.
    ''' </summary>
    Private Sub chkProName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProName.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkSetupMat.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the stop label and rebuilds the Attach text from four check boxes: chkProStop,
    ''' chkOptStop and the first two elements of chkOperCW.
    ''' </summary>
    Private Sub chkProStop_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkProStop.CheckStateChanged
        ' lblProStop shows 'M00' when either this box or chkOperCW(1) is on, and is empty only
        ' when both are off.
        If chkProStop.CheckState Then
            lblProStop.Text = "M00"
        Else
            If chkOperCW(1).CheckState Then
                lblProStop.Text = "M00"
            Else
                lblProStop.Text = ""
            End If
        End If
        ' When either stop box is on, Attach becomes an attachable list block with a fixed default
        ' of 1 for each checked stop. For example, only chkOptStop on gives the header,
        ' ':ATTRLIST=optional stop', ':ATTRLISTDEF=1' and the footer.
        If chkProStop.CheckState Or chkOptStop.CheckState Then
            Attach = ""
            Attach = "*-----------------------------------" & vbCrLf
            Attach = Attach & ":ATTRNAME=attachable" & vbCrLf
            Attach = Attach & ":ATTRTYPE=LIST" & vbCrLf
            Attach = Attach & ":ATTRSEL=N" & vbCrLf
            Attach = Attach & ":ATTRTITLE=Attachable" & vbCrLf
            If chkProStop.CheckState Then
                Attach = Attach & ":ATTRLIST=program stop" & vbCrLf
                Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
            End If
            If chkOptStop.CheckState Then
                Attach = Attach & ":ATTRLIST=optional stop" & vbCrLf
                Attach = Attach & ":ATTRLISTDEF=1" & vbCrLf
            End If
            Attach = Attach & ":ATTRUSED=1" & vbCrLf
            Attach = Attach & ":ATTRDEFAULT=1" & vbCrLf
            Attach = Attach & ":ATTREND" & vbCrLf
        Else
            ' With both stop boxes off, either of the first two chkOperCW boxes selects a shorter
            ' operation block with a longer dashed separator. With all four boxes off, Attach is
            ' empty and txtAttachCode is cleared.
            If chkOperCW(1).CheckState Or chkOperCW(2).CheckState Then
                Attach = ""
                Attach = "*----------------------------------------------------------" & vbCrLf
                Attach = Attach & ":OPERID=Post Program Stop" & vbCrLf
                Attach = Attach & ":OPERLIST=tape output" & vbCrLf
                Attach = Attach & ":OPEREND" & vbCrLf
            Else
                Attach = ""
            End If
        End If
        ' The result replaces txtAttachCode's text in each branch, including the empty one.
        txtAttachCode.Text = Attach
    End Sub

    ''' <summary>
    ''' Enter moves focus to chkOperCW(1), the next box that takes part in building the Attach text.
    ''' </summary>
    Private Sub chkProStop_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkProStop.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            chkOperCW(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each element of the chkReam array raises this handler, and the text is rebuilt from all five
    ''' boxes, so which element changed does not alter the output. txtBoreCode is shared with
    ''' chkReamDwell, so whichever group was handled last decides whether the REAMING or the
    ''' REAMING_DWELL block is shown.
    ''' </summary>
    Private Sub chkReam_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReam.CheckStateChanged
        Dim Index As Short = chkReam.GetIndex(eventSender)
        ' The first assignment discards the old text, and each later one sets Text to the previous
        ' Text plus one line, so the block grows a line per step.
        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING" & vbCrLf
        ' Each checked element adds one OPERLIST line in index order 1 to 5, with no default line
        ' per entry as in the setup block. For example, elements 1 and 3 checked give
        ' ':OPERLIST=abs inc' then ':OPERLIST=coolant' before ':OPEREND'.
        If chkReam(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkReam(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkReam(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkReam(4).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkReam(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Focus entering any reaming box rebuilds the same block, so moving into this group switches
    ''' txtBoreCode back to REAMING text even if a REAMING_DWELL block was showing.
    ''' </summary>
    Private Sub chkReam_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReam.Enter
        Dim Index As Short = chkReam.GetIndex(eventSender)
        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING" & vbCrLf
        If chkReam(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkReam(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkReam(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkReam(4).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkReam(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
    End Sub

    Private Sub chkReam_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkReam.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkReam.GetIndex(eventSender)
        ' Enter walks focus through the array, for example from element 3 to element 4. On element
        ' 5 focus stays where it is.
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If Index = 1 Then
                chkReam(2).Focus()
            End If
            If Index = 2 Then
                chkReam(3).Focus()
            End If
            If Index = 3 Then
                chkReam(4).Focus()
            End If
            If Index = 4 Then
                chkReam(5).Focus()
            End If
            If Index = 5 Then
                chkReam(5).Focus()
            End If
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as chkReam_CheckStateChanged but over six boxes: element 4 adds the dwell entry,
    ''' which moves the tool change entries to elements 5 and 6. Any change in this group overwrites
    ''' a REAMING block in txtBoreCode.
    ''' </summary>
    Private Sub chkReamDwell_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwell.CheckStateChanged
        Dim Index As Short = chkReamDwell.GetIndex(eventSender)
        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=REAMING_DWELL" & vbCrLf
        If chkReamDwell(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkReamDwell(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If
        If chkReamDwell(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkReamDwell(4).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=dwell" & vbCrLf
        End If
        If chkReamDwell(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkReamDwell(6).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
    End Sub

End Class
