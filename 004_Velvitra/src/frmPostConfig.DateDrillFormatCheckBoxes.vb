' Builds blocks of colon-prefixed KEY=VALUE lines from groups of check boxes and their paired text
' boxes, and shows each block in an output text box. Most groups have a CheckStateChanged handler
' and an Enter handler with the same body, so a block is rebuilt both when a box is toggled and
' when focus arrives in the group. Every rebuild replaces the output box's whole text rather than
' appending to it. txtHeaderCode is written by both the chkHelical and chkIntFormat handlers, and
' txtMillCode by both the chkLace and chkMacro handlers, so the last handler to run decides what
' those boxes show. The key handlers move focus on Enter through the boxes of a group and wrap
' from the last one back to the first, while Up and Down on chkDate jump to txtDate.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables or disables command button 121 to follow the date box, then rebuilds the whole setup
    ''' attribute block from every setup check box, not only the date box.
    ''' </summary>
    Private Sub chkDate_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.CheckStateChanged
        ' With Option Strict Off, CheckState converts to Boolean: Unchecked (0) is False, while
        ' Checked (1) and Indeterminate (2) are both True.
        If chkDate.CheckState Then
            cmdCode(121).Enabled = True
            ' txtDate is cleared on both branches. So when this handler adds the date pair further
            ' down, its default line is just ":ATTRLISTDEF=" with nothing after it.
            txtDate.Text = ""
        Else
            cmdCode(121).Enabled = False
            txtDate.Text = ""
        End If

        ' Setup is a form-level field and is reset here, so lines from an earlier call never carry
        ' over. Every line ends in CR LF (vbCrLf).
        Setup = "*-----------------------------------" & vbCrLf
        ' The four header lines and the three closing lines are always written. With no box
        ' checked, the block is 8 lines: the separator, ATTRNAME, ATTRTYPE, ATTRSEL, ATTRTITLE,
        ' ATTRUSED, ATTRDEFAULT and ATTREND.
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
        ' Each checked box adds an ATTRLIST line followed by its ATTRLISTDEF line, in this fixed
        ' order. For example, with only this box checked and txtSetupProDefault holding "100", the
        ' lines ":ATTRLIST=program number" and ":ATTRLISTDEF=100" go between ATTRTITLE and
        ' ATTRUSED.
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            ' The text box contents go in exactly as typed. An empty box gives a bare
            ' ":ATTRLISTDEF=" line.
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
        ' Reads chkDate after the branch above has already cleared txtDate, so this pair always
        ' carries an empty default here.
        If chkDate.CheckState Then
            Setup = Setup & ":ATTRLIST=date" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
        End If
        ' chkMinMax elements 1 to 6 map in order to x min, x max, y min, y max, z min and z max,
        ' each paired with its own min/max text box.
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
        ' The closing lines follow the last list pair whatever was checked, so the block always
        ' ends with ATTREND and a CR LF.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Only this assignment shows the block. Until it runs, Setup holds the new text but
        ' txtSetupCode still shows the old one.
        txtSetupCode.Text = Setup
    End Sub

    ''' <summary>
    ''' Same rebuild as the CheckStateChanged handler, but txtDate is cleared only when the box is
    ''' unchecked. When it is checked, the date already typed is kept and goes into the date
    ''' ATTRLISTDEF line.
    ''' </summary>
    Private Sub chkDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.Enter
        If chkDate.CheckState Then
            cmdCode(121).Enabled = True
        Else
            cmdCode(121).Enabled = False
            txtDate.Text = ""
        End If

        ' This copy must be kept in step with the list in chkDate_CheckStateChanged. Otherwise the
        ' block would change depending on whether it was last built on focus or on toggle.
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
    ''' Up or Down arrow on the date box moves focus to txtDate. Any other key is left to the
    ''' default check box handling.
    ''' </summary>
    Private Sub chkDate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkDate.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' KeyData holds the key code in its low 16 bits and the modifier flags above them.
        ' Dividing by &H10000 moves the flags down: Shift becomes 1, Control 2 and Alt 4, so
        ' Ctrl+Shift+A (&H30041) gives 3.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtDate.Focus()
    End Sub

    Private Sub chkDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDate.KeyPress
        ' Asc gives the character code of the pressed key. Enter arrives as carriage return, code
        ' 13, which equals the value of Keys.Enter. That is why the comparison below works.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter on the date box jumps to the first min/max box, x min.
        If KeyAscii = System.Windows.Forms.Keys.Enter Then chkMinMax(1).Focus()
        ' The character is written back unchanged. KeyAscii is never set to 0 in this handler, so
        ' Handled becomes True only if the incoming character was already NUL.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the drilling operation block in txtDrillCode from chkDrill elements 1 to 5.
    ''' GetIndex returns the sender's position in the control array, but the block is always built
    ''' from all five elements.
    ''' </summary>
    Private Sub chkDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.CheckStateChanged
        Dim Index As Short = chkDrill.GetIndex(eventSender)
        ' The first assignment replaces the previous block, and each later line is added by
        ' reading Text back and appending. The result is one complete block per event.
        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=DRILLING" & vbCrLf
        ' Options go in the fixed order abs inc, plane selection, coolant, x tool change, y tool
        ' change. With none checked, the block has four lines: separator, OPERID, OPERSUB and
        ' OPEREND.
        If chkDrill(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkDrill(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkDrill(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkDrill(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkDrill(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' Repeats the CheckStateChanged body so that focusing any drill box refreshes txtDrillCode.
    ''' The two lists must stay identical.
    ''' </summary>
    Private Sub chkDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.Enter
        Dim Index As Short = chkDrill.GetIndex(eventSender)

        txtDrillCode.Text = "*-----------------------------------" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtDrillCode.Text = txtDrillCode.Text & ":OPERSUB=DRILLING" & vbCrLf
        If chkDrill(1).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkDrill(2).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkDrill(3).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkDrill(4).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkDrill(5).CheckState Then
            txtDrillCode.Text = txtDrillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtDrillCode.Text = txtDrillCode.Text & ":OPEREND" & vbCrLf

    End Sub

    ''' <summary>
    ''' Enter moves focus to the next drill box by index. Index 5 wraps to index 1, so repeated
    ''' Enter cycles through the group.
    ''' </summary>
    Private Sub chkDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDrill.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkDrill.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkDrill(2).Focus()
            If Index = 2 Then chkDrill(3).Focus()
            If Index = 3 Then chkDrill(4).Focus()
            If Index = 4 Then chkDrill(5).Focus()
            If Index = 5 Then chkDrill(1).Focus()
        End If
        ' Writes the character back unchanged. The key is marked handled only if it was NUL.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the fine-boring block in txtBoreCode. It has the same header as drilling except for
    ''' OPERSUB. Only chkFineBore elements 1, 2, 3, 5 and 6 are read, and 5 and 6 supply the x and y
    ''' tool change lines.
    ''' </summary>
    Private Sub chkFineBore_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBore.CheckStateChanged
        Dim Index As Short = chkFineBore.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=FINE_BORING" & vbCrLf
        If chkFineBore(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkFineBore(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkFineBore(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        ' Element 5, not 4, controls the x tool change line, and element 6 controls the y tool
        ' change line.
        If chkFineBore(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkFineBore(6).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Focus entry rebuilds txtBoreCode with the same element list as the CheckStateChanged
    ''' handler.
    ''' </summary>
    Private Sub chkFineBore_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFineBore.Enter
        Dim Index As Short = chkFineBore.GetIndex(eventSender)

        txtBoreCode.Text = "*-----------------------------------" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERID=MILL_DRILLING" & vbCrLf
        txtBoreCode.Text = txtBoreCode.Text & ":OPERSUB=FINE_BORING" & vbCrLf
        If chkFineBore(1).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkFineBore(2).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkFineBore(3).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkFineBore(5).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkFineBore(6).CheckState Then
            txtBoreCode.Text = txtBoreCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtBoreCode.Text = txtBoreCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Enter moves focus 1 to 2, 2 to 3, 4 to 5, 5 to 6 and 6 back to 1. Any other index leaves
    ''' focus where it is.
    ''' </summary>
    Private Sub chkFineBore_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkFineBore.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkFineBore.GetIndex(eventSender)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkFineBore(2).Focus()
            If Index = 2 Then chkFineBore(3).Focus()
            If Index = 4 Then chkFineBore(5).Focus()
            If Index = 5 Then chkFineBore(6).Focus()
            If Index = 6 Then chkFineBore(1).Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the freeform cut block in txtMill3DCode. Unlike the drilling blocks it has no OPERSUB
    ''' line, so with nothing checked it is three lines: separator, OPERID and OPEREND.
    ''' </summary>
    Private Sub chkFree_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFree.CheckStateChanged
        Dim Index As Short = chkFree.GetIndex(eventSender)

        txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
        If chkFree(1).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkFree(2).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkFree(3).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkFree(4).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkFree(5).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
        'End of chkFree_CheckStateChanged
    End Sub

    ''' <summary>
    ''' Mirrors chkFree_CheckStateChanged so that focusing a freeform box shows the current block.
    ''' </summary>
    Private Sub chkFree_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFree.Enter
        Dim Index As Short = chkFree.GetIndex(eventSender)

        txtMill3DCode.Text = "*-----------------------------------" & vbCrLf
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
        If chkFree(1).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkFree(2).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkFree(3).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkFree(4).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkFree(5).CheckState Then
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Uses KeyDown and compares KeyCode with Keys.Enter, instead of the KeyPress character test
    ''' used by other groups. Focus steps 1 to 5 and wraps back to 1.
    ''' </summary>
    Private Sub chkFree_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkFree.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = chkFree.GetIndex(eventSender)
        If KeyCode = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkFree(2).Focus()
            If Index = 2 Then chkFree(3).Focus()
            If Index = 3 Then chkFree(4).Focus()
            If Index = 4 Then chkFree(5).Focus()
            If Index = 5 Then chkFree(1).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clears the shared txtHeaderCode and writes a single HELICAL line, TRUE for Checked or
    ''' Indeterminate and FALSE for Unchecked. Any INT_LEADING and INT_TRAILING lines written by
    ''' chkIntFormat are lost.
    ''' </summary>
    Private Sub chkHelical_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkHelical.CheckStateChanged
        txtHeaderCode.Text = ""
        If chkHelical.CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":HELICAL=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":HELICAL=FALSE" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the HELICAL line when focus arrives, which also overwrites whatever chkIntFormat
    ''' last wrote to txtHeaderCode.
    ''' </summary>
    Private Sub chkHelical_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkHelical.Enter
        txtHeaderCode.Text = ""
        If chkHelical.CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":HELICAL=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":HELICAL=FALSE" & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Enter on the helical box moves focus to chkSpaces. The character is passed back unchanged
    ''' afterwards.
    ''' </summary>
    Private Sub chkHelical_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkHelical.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            chkSpaces.Focus()
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds txtHeaderCode from both integer-format boxes. It exits first when the form's Cursor
    ''' is the Help cursor, so in help mode txtHeaderCode is left untouched.
    ''' </summary>
    Private Sub chkIntFormat_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.CheckStateChanged
        Dim Index As Short = chkIntFormat.GetIndex(eventSender)
        ' Is compares object references, so this matches only when the form's Cursor is the shared
        ' Cursors.Help instance.
        If Cursor Is Cursors.Help Then
            Exit Sub
        End If

        ' Always writes exactly two lines, one for each of elements 1 and 2, each TRUE or FALSE.
        ' For example, leading checked and trailing unchecked gives ":INT_LEADING=TRUE" then
        ' ":INT_TRAILING=FALSE".
        txtHeaderCode.Text = ""
        If chkIntFormat(1).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=FALSE" & vbCrLf
        End If
        If chkIntFormat(2).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=FALSE" & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Same help-cursor guard and two-line rebuild as the CheckStateChanged handler, run on focus
    ''' entry.
    ''' </summary>
    Private Sub chkIntFormat_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkIntFormat.Enter
        Dim Index As Short = chkIntFormat.GetIndex(eventSender)
        If Cursor Is Cursors.Help Then
            Exit Sub
        End If

        txtHeaderCode.Text = ""
        If chkIntFormat(1).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_LEADING=FALSE" & vbCrLf
        End If
        If chkIntFormat(2).CheckState Then
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=TRUE" & vbCrLf
        Else
            txtHeaderCode.Text = txtHeaderCode.Text & ":INT_TRAILING=FALSE" & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' In help mode the empty If branch skips navigation, but the character is still written back
    ''' and passed on.
    ''' </summary>
    Private Sub chkIntFormat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkIntFormat.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = chkIntFormat.GetIndex(eventSender)
        If Cursor Is Cursors.Help Then
        Else
            If KeyAscii = System.Windows.Forms.Keys.Enter Then
                ' The group has two boxes, so Enter toggles focus between element 1 and element 2.
                If Index = 1 Then chkIntFormat(2).Focus()
                If Index = 2 Then chkIntFormat(1).Focus()
            End If
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the lace milling block into txtMillCode. That box is also written by the chkMacro
    ''' handlers, so a later macro event replaces this block.
    ''' </summary>
    Private Sub chkLace_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLace.CheckStateChanged
        Dim Index As Short = chkLace.GetIndex(eventSender)

        txtMillCode.Text = "*-----------------------------------" & vbCrLf
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_LACE" & vbCrLf
        ' Same five-option order as drilling and freeform: abs inc, plane selection, coolant, x
        ' tool change, y tool change.
        If chkLace(1).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkLace(2).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkLace(3).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkLace(4).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkLace(5).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Rebuilds the lace block on focus entry, replacing any macro block in txtMillCode.
    ''' </summary>
    Private Sub chkLace_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkLace.Enter
        Dim Index As Short = chkLace.GetIndex(eventSender)

        txtMillCode.Text = "*-----------------------------------" & vbCrLf
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_LACE" & vbCrLf
        If chkLace(1).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
        End If
        If chkLace(2).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=plane selection" & vbCrLf
        End If

        If chkLace(3).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
        End If
        If chkLace(4).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change" & vbCrLf
        End If
        If chkLace(5).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change" & vbCrLf
        End If
        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
        'End of chkLace_Enter
    End Sub

    ''' <summary>
    ''' Enter steps focus through lace boxes 1 to 5 and wraps from 5 back to 1. It tests KeyCode in
    ''' KeyDown, as chkFree does.
    ''' </summary>
    Private Sub chkLace_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkLace.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = chkLace.GetIndex(eventSender)

        If KeyCode = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkLace(2).Focus()
            If Index = 2 Then chkLace(3).Focus()
            If Index = 3 Then chkLace(4).Focus()
            If Index = 4 Then chkLace(5).Focus()
            If Index = 5 Then chkLace(1).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Builds the macro block into the shared txtMillCode from elements 1 and 2. With neither
    ''' checked it is just the separator, OPERID and OPEREND.
    ''' </summary>
    Private Sub chkMacro_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMacro.CheckStateChanged
        Dim Index As Short = chkMacro.GetIndex(eventSender)

        txtMillCode.Text = "*-----------------------------------" & vbCrLf
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MACRO" & vbCrLf
        If chkMacro(1).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=using work coord" & vbCrLf
        End If
        If chkMacro(2).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Rebuilds the macro block on focus entry. It replaces any lace block then showing in
    ''' txtMillCode.
    ''' </summary>
    Private Sub chkMacro_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMacro.Enter
        Dim Index As Short = chkMacro.GetIndex(eventSender)

        txtMillCode.Text = "*-----------------------------------" & vbCrLf
        txtMillCode.Text = txtMillCode.Text & ":OPERID=MILL_MACRO" & vbCrLf
        If chkMacro(1).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=using work coord" & vbCrLf
        End If
        If chkMacro(2).CheckState Then
            txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
        End If

        txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
    End Sub

    ''' <summary>
    ''' Enter moves focus from index 1 to index 2 and from index 2 to index 3 of the chkMacro array.
    ''' Other indices do nothing.
    ''' </summary>
    Private Sub chkMacro_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkMacro.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        Dim Index As Short = chkMacro.GetIndex(eventSender)

        If KeyCode = System.Windows.Forms.Keys.Enter Then
            If Index = 1 Then chkMacro(2).Focus()
            If Index = 2 Then chkMacro(3).Focus()
        End If
    End Sub

End Class
