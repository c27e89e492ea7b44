' Builds the text blocks of a post-processor configuration from the state of checkbox arrays and
' text fields on frmPostConfig. The reaming-with-dwell, reverse-tapping and rough-cut handlers
' each write an operation block to txtBoreCode, txtDrillCode or txtMill3DCode. Each block gets one
' OPERLIST line per ticked box, in array index order. Three handlers rebuild the same setup
' attribute block in the shared Setup field and copy it to txtSetupCode, so that block always
' shows every setup checkbox and default value as they stand at that moment. Key handlers move
' focus around each checkbox array in a ring when Enter is pressed.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the reaming-with-dwell block whenever any box in chkReamDwell gains focus, so
    ''' txtBoreCode shows the current ticks before the user toggles anything.
    ''' </summary>
    Private Sub chkReamDwell_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkReamDwell.Enter
        Dim Index As Short = chkReamDwell.GetIndex(eventSender)
        ' The first line assigns rather than appends, which discards the previous block; without
        ' it every focus change would stack another copy into txtBoreCode.
        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text + ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text + ":OPERSUB=REAMING_DWELL" & vbCrLf
        ' With Option Strict Off, CheckState converts to Boolean as nonzero, so both Checked (1)
        ' and Indeterminate (2) add the line and only Unchecked (0) skips it. For example, if
        ' boxes 1 and 4 are ticked, the block holds abs inc and then dwell, between the OPERSUB
        ' and OPEREND lines.
        If chkReamDwell(1).CheckState Then txtBoreCode.Text = txtBoreCode.Text + ":OPERLIST=abs inc" & vbCrLf
        If chkReamDwell(2).CheckState Then txtBoreCode.Text = txtBoreCode.Text + ":OPERLIST=plane selection" & vbCrLf
        If chkReamDwell(3).CheckState Then txtBoreCode.Text = txtBoreCode.Text + ":OPERLIST=coolant" & vbCrLf
        ' Index 4 means dwell in this array, while the same index means x tool change in
        ' chkRevTap, so each array has its own index-to-entry mapping and reordering controls
        ' changes the output.
        If chkReamDwell(4).CheckState Then txtBoreCode.Text = txtBoreCode.Text + ":OPERLIST=dwell" & vbCrLf
        If chkReamDwell(5).CheckState Then txtBoreCode.Text = txtBoreCode.Text + ":OPERLIST=x tool change" & vbCrLf
        If chkReamDwell(6).CheckState Then txtBoreCode.Text = txtBoreCode.Text + ":OPERLIST=y tool change" & vbCrLf
        ' Every operation block in this file closes with OPEREND, whatever boxes are ticked, so a
        ' block with nothing ticked is still a complete header and terminator.
        txtBoreCode.Text = txtBoreCode.Text + ":OPEREND" & vbCrLf
	End Sub

    Private Sub chkReamDwell_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkReamDwell.KeyPress
        ' Enter arrives as character code 13, which equals the numeric value of Keys.Enter, so
        ' comparing the character code with that enum works here.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkReamDwell.GetIndex(eventSender)

        ' Enter steps focus 1 to 2 and so on up to 6, then 6 wraps back to 1. Focusing the next
        ' box fires its Enter event, which rebuilds the block again.
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkReamDwell(2).Focus()
            If Index = 2 Then chkReamDwell(3).Focus()
            If Index = 3 Then chkReamDwell(4).Focus()
            If Index = 4 Then chkReamDwell(5).Focus()
            If Index = 5 Then chkReamDwell(6).Focus()
            If Index = 6 Then chkReamDwell(1).Focus()
        End If

        ' The character is written back from KeyAscii, and a code of zero marks the key as handled
        ' so that it is suppressed.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub

    ''' <summary>
    ''' Enables the button at index 125 of cmdCode only while revision is ticked, then rebuilds the
    ''' whole setup block.
    ''' </summary>
    Private Sub chkRevision_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.CheckStateChanged
        If chkRevision.CheckState Then
            cmdCode(125).Enabled = True
            ' Both branches clear txtRevision before the block is built, so the revision entry
            ' this handler writes always has an empty ATTRLISTDEF. A typed revision only reaches
            ' the block when the Enter or material handler rebuilds it later.
            txtRevision.Text = ""
        Else
            cmdCode(125).Enabled = False
            txtRevision.Text = ""
        End If
        ' Setup is a form-level field, and three handlers here rebuild it. Each one restarts it
        ' from the separator line, so the result never depends on which handler ran last.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Entries follow a fixed order: program number, program id, material, thickness, chord
        ' length, part number, job name, company name, programmer, operation description, date,
        ' the six min/max limits, then revision. Each ticked entry adds an ATTRLIST name line
        ' followed by an ATTRLISTDEF line holding its text box value.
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
        ' chkMinMax indexes 1 to 6 map to x min, x max, y min, y max, z min and z max, each paired
        ' with its own text box.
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

        ' Revision is the last entry, placed after the six limits, so ticking it appends its pair
        ' just before the footer lines.
        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        ' The footer lines are written even when no entry is ticked. With nothing ticked the block
        ' is the separator, four header lines and these three lines.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The finished string is copied to txtSetupCode only after it is fully built, so the text
        ' box never shows a partial block.
        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Entering the checkbox runs the same logic as a state change. Just moving focus onto it
    ''' regenerates txtSetupCode, even when nothing was toggled.
    ''' </summary>
    Private Sub chkRevision_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevision.Enter
        ' Unlike the state-change handler, this one leaves txtRevision alone, so whatever the user
        ' typed is kept for the revision entry below.
        If chkRevision.CheckState Then
            cmdCode(125).Enabled = True
        Else
            cmdCode(125).Enabled = False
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
        ' This is the path by which typed revision text gets into the block, because the value is
        ' read here without being cleared first.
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
    ''' Only the Up and Down arrow keys move focus to txtRevision. Every other key leaves focus on the
    ''' checkbox.
    ''' </summary>
    Private Sub chkRevision_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkRevision.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' The modifier keys sit above the low 16 bits of KeyData, so integer division by &H10000
        ' leaves them as small flags. For example, Ctrl plus Down is &H20028, which gives Shift =
        ' 2.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtRevision.Focus()
    End Sub

    Private Sub chkRevision_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRevision.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter moves focus to chkSetupProNum, the first entry in the setup block order, so Enter
        ' on revision leads back to the start of that list.
        If KeyAscii = System.Windows.Forms.Keys.Enter Then chkSetupProNum.Focus()
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Rebuilds the reverse-tapping block in txtDrillCode each time any box in chkRevTap changes
    ''' state. Because the block is assigned from scratch, ticking and then unticking a box returns
    ''' the text to its earlier form.
    ''' </summary>
    Private Sub chkRevTap_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTap.CheckStateChanged
		Dim Index As Short = chkRevTap.GetIndex(eventSender)
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text + ":OPERID=MILL_DRILLING" & vbCrLf
        ' The OPERID line matches the reaming block, and only the OPERSUB line tells the two
        ' drilling variants apart.
        txtDrillCode.Text = txtDrillCode.Text + ":OPERSUB=REVERSE_TAPPING" & vbCrLf
        If chkRevTap(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=abs inc" & vbCrLf
        If chkRevTap(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=plane selection" & vbCrLf
        If chkRevTap(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=coolant" & vbCrLf
        If chkRevTap(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=x tool change" & vbCrLf
        If chkRevTap(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=y tool change" & vbCrLf
        ' In this array the tool changes are at indexes 4 and 5, and index 6 adds rigid tap, so
        ' the rigid tap line always comes last when it is ticked.
        If chkRevTap(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=rigid tap" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text + ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Gaining focus rebuilds the same reverse-tapping block as a state change, so tabbing into the
    ''' array refreshes txtDrillCode without any toggle.
    ''' </summary>
    Private Sub chkRevTap_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRevTap.Enter
        Dim Index As Short = chkRevTap.GetIndex(eventSender)
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text + ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text + ":OPERSUB=REVERSE_TAPPING" & vbCrLf
        If chkRevTap(1).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=abs inc" & vbCrLf
        If chkRevTap(2).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=plane selection" & vbCrLf
        If chkRevTap(3).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=coolant" & vbCrLf
        If chkRevTap(4).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=x tool change" & vbCrLf
        If chkRevTap(5).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=y tool change" & vbCrLf
        If chkRevTap(6).CheckState Then txtDrillCode.Text = txtDrillCode.Text + ":OPERLIST=rigid tap" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text + ":OPEREND" & vbCrLf
    End Sub

    Private Sub chkRevTap_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkRevTap.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkRevTap.GetIndex(eventSender)

        ' Enter steps through the six tapping boxes in a ring, and 6 returns to 1.
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkRevTap(2).Focus()
            If Index = 2 Then chkRevTap(3).Focus()
            If Index = 3 Then chkRevTap(4).Focus()
            If Index = 4 Then chkRevTap(5).Focus()
            If Index = 5 Then chkRevTap(6).Focus()
            If Index = 6 Then chkRevTap(1).Focus()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' The rough-cut block has no OPERSUB line: it goes straight from OPERID to its OPERLIST
    ''' entries and is written to txtMill3DCode.
    ''' </summary>
    Private Sub chkRough_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.CheckStateChanged
        Dim Index As Short = chkRough.GetIndex(eventSender)
        txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
        txtMill3DCode.Text = txtMill3DCode.Text + ":OPERID=MILL_ROUGH_CUT" & vbCrLf
        ' The rough-cut array has five entries, so there is no index 6 here, and boxes 4 and 5
        ' give the x and y tool changes.
        If chkRough(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=abs inc" & vbCrLf
        If chkRough(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=plane selection" & vbCrLf
        If chkRough(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=coolant" & vbCrLf
        If chkRough(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=x tool change" & vbCrLf
        If chkRough(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=y tool change" & vbCrLf
        txtMill3DCode.Text = txtMill3DCode.Text + ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Gaining focus rebuilds the same rough-cut block as a state change, so txtMill3DCode matches
    ''' the current ticks as soon as a box is entered.
    ''' </summary>
    Private Sub chkRough_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkRough.Enter
        Dim Index As Short = chkRough.GetIndex(eventSender)
        txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
        txtMill3DCode.Text = txtMill3DCode.Text + ":OPERID=MILL_ROUGH_CUT" & vbCrLf
        If chkRough(1).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=abs inc" & vbCrLf
        If chkRough(2).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=plane selection" & vbCrLf
        If chkRough(3).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=coolant" & vbCrLf
        If chkRough(4).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=x tool change" & vbCrLf
        If chkRough(5).CheckState Then txtMill3DCode.Text = txtMill3DCode.Text + ":OPERLIST=y tool change" & vbCrLf
        txtMill3DCode.Text = txtMill3DCode.Text + ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' This handler listens to KeyDown rather than KeyPress, so it compares the key code directly
    ''' with Keys.Enter and does not use the character write-back step.
    ''' </summary>
    Private Sub chkRough_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkRough.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = chkRough.GetIndex(eventSender)

        ' The ring has five stops: index 5 wraps to 1, matching the five boxes that the rough-cut
        ' block reads.
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkRough(2).Focus()
            If Index = 2 Then chkRough(3).Focus()
            If Index = 3 Then chkRough(4).Focus()
            If Index = 4 Then chkRough(5).Focus()
            If Index = 5 Then chkRough(1).Focus()
        End If

    End Sub

    ''' <summary>
    ''' Ticking material fills its default with STEEL and replaces any text already typed, and
    ''' unticking clears it. The material pair in the block below therefore reads STEEL right after
    ''' ticking.
    ''' </summary>
    Private Sub chkSetupMat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSetupMat.CheckStateChanged
        If chkSetupMat.CheckState Then
            txtSetupMatDefault.Text = "STEEL"
        Else
            txtSetupMatDefault.Text = ""
        End If

        ' The setup block is rebuilt in full so that the new material default appears in
        ' txtSetupCode straight away.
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
        ' This check reads the same CheckState tested above, so material and its default text
        ' always appear together or not at all.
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
        ' Revision is read from txtRevision as it stands, so this handler keeps any typed
        ' revision, unlike the revision state-change handler.
        If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
        End If
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        txtSetupCode.Text = Setup
    End Sub
End Class
