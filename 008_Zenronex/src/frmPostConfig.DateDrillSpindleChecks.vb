' Rebuilds generated configuration text whenever the date, drill and dual-spindle check boxes
' change or receive focus. The chkDate handlers write a Setup attribute block into txtSetupCode,
' using the form-level Setup string as the accumulator. The chkDrill control-array handlers write
' a LATHE_DRILLING operation block into txtSpecialCode. The chkDualSpindle handlers write the
' header flag and enable the sub-spindle frames that fit the selected axis option. Each block is
' regenerated from scratch on every event, so the output always reflects the current state of
' every box. The KeyDown and KeyPress handlers move focus along the form with the arrow or Return
' keys.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form
	
	Private Sub chkDate_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.CheckStateChanged
		' With Option Strict Off, CheckState is treated as a Boolean: Unchecked (0) is False,
		' while Checked (1) and Indeterminate (2) are both True, so an indeterminate box counts as
		' selected here and in every test below.
		If chkDate.CheckState Then
			' cmdCode(121) is usable only while the date field is part of the setup list.
			cmdCode(121).Enabled = True
			' The date text is cleared in both branches, so any typed date is lost on every
			' toggle. Right after chkDate is checked, the date entry below is therefore emitted as
			' ":ATTRLIST=date" followed by an empty ":ATTRLISTDEF=".
			txtDate.Text = ""
		Else
			cmdCode(121).Enabled = False
			txtDate.Text = ""
		End If
        ' Setup is rebuilt from nothing rather than patched. It gets five header lines, then one
        ' ATTRLIST/ATTRLISTDEF pair for each checked box in this fixed order, then three trailer
        ' lines. For example, if only chkPartNumber is checked and txtPartNumber holds "A1", the
        ' result is the header, ":ATTRLIST=part number", ":ATTRLISTDEF=A1" and the trailer. With
        ' nothing checked, only the header and trailer remain.
        Setup = "*-----------------------------------" & vbCrLf
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Each ATTRLISTDEF line copies the paired text box verbatim, and an empty box still yields
		' the line with nothing after the equals sign.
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
		
		' Rear Z and X presets are emitted as "z" and "x" names, while the front Z and X presets
		' below are emitted as "w" and "u" names. Changing a label here changes the name written
		' to the output.
		If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If
        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If
        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If
		If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If
        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If
        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If

        ' The second rear and front turret presets use the same Z/X to z/x and w/u naming,
        ' prefixed with "rear2" or "front2".
        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If
        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If
        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If
        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If
        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If
        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If
        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If
        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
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
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		' This reads txtDate after the clear at the top of the handler, so on this path the date
		' default is always empty.
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If
		If chkRevision.CheckState Then
            Setup = Setup & ":ATTRLIST=revision" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If

        ' The trailer is appended unconditionally, so the block is always closed even when no list
        ' entries were added.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
		' Assigning Text replaces the whole contents of txtSetupCode, so no earlier setup block
		' survives.
		txtSetupCode.Text = Setup
	End Sub
	
	''' <summary>
	''' Focusing the box regenerates the same Setup block. Unlike the CheckStateChanged handler, the
	''' checked branch keeps txtDate, so a typed date does appear in the output here.
	''' </summary>
	Private Sub chkDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDate.Enter
		If chkDate.CheckState Then
			cmdCode(121).Enabled = True
		Else
			cmdCode(121).Enabled = False
			txtDate.Text = ""
		End If
        ' This list and its order match the CheckStateChanged handler line for line. Any entry
        ' added, removed or renamed must be changed in both handlers, or the output will depend on
        ' which event fired last.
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
		
		If chkRear1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainZPreset.Text & vbCrLf
		End If
		If chkRear1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubZPreset.Text & vbCrLf
        End If
        If chkRear1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1MainXPreset.Text & vbCrLf
        End If
        If chkRear1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear1SubXPreset.Text & vbCrLf
        End If
		If chkFront1MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainZPreset.Text & vbCrLf
        End If
        If chkFront1SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubZPreset.Text & vbCrLf
        End If
        If chkFront1MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1MainXPreset.Text & vbCrLf
        End If
        If chkFront1SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront1SubXPreset.Text & vbCrLf
        End If

        If chkRear2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainZPreset.Text & vbCrLf
        End If
        If chkRear2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub z preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubZPreset.Text & vbCrLf
        End If
        If chkRear2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2MainXPreset.Text & vbCrLf
        End If
        If chkRear2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=rear2 sub x preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtRear2SubXPreset.Text & vbCrLf
        End If
        If chkFront2MainZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainZPreset.Text & vbCrLf
        End If
        If chkFront2SubZPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub w preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubZPreset.Text & vbCrLf
        End If
        If chkFront2MainXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2MainXPreset.Text & vbCrLf
        End If
        If chkFront2SubXPreset.CheckState Then
            Setup = Setup & ":ATTRLIST=front2 sub u preset" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtFront2SubXPreset.Text & vbCrLf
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
		If chkOperationNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=operation description" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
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
	''' Moves focus to txtDate for the Up and Down arrow keys only. Shift is computed from the modifier
	''' bits of KeyData but is not used to choose the action.
	''' </summary>
	Private Sub chkDate_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkDate.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Integer division by &H10000 drops the key code and keeps only the modifier bits. For
		' Shift+Up, KeyData is &H10026 and Shift becomes 1.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Only the arrow keys redirect focus. Every other key, including Space, is left to the
		' check box's default handling.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtDate.Focus()
	End Sub
	
	Private Sub chkDate_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDate.KeyPress
		' The Asc/Chr round trip writes back the same character. Only a NUL character (code 0) is
		' marked handled and so suppressed.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Uses the same pass-through pattern as chkDate_KeyPress: every character except NUL reaches
	''' the check box unchanged.
	''' </summary>
	Private Sub chkDebug_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDebug.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' chkDrill is a control array. Any member's change regenerates the complete drilling block,
	''' not just the line for the box that changed.
	''' </summary>
	Private Sub chkDrill_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.CheckStateChanged
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		
		' The text box is both the output and the accumulator. Each box from 1 to 16 that is
		' checked appends one OPERLIST line in index order. For example, if only boxes 3 and 9 are
		' checked, the result is the separator, the OPERID line, "coolant", "tapping cycle" and
		' ":OPEREND".
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_DRILLING" & vbCrLf
		If chkDrill(1).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		
		If chkDrill(2).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkDrill(3).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		
		If chkDrill(4).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		
		If chkDrill(5).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		
		If chkDrill(6).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		
		If chkDrill(7).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		
		If chkDrill(8).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		
		If chkDrill(9).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tapping cycle" & vbCrLf
		End If
		
		If chkDrill(10).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		
		If chkDrill(11).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		
		If chkDrill(12).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		End If
		
		If chkDrill(13).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		
		If chkDrill(14).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		
		If chkDrill(15).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		
		If chkDrill(16).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' ":OPEREND" is written even when no boxes are checked, giving a block with only the
		' separator, the OPERID line and the end marker.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	''' <summary>
	''' Entering any drill box regenerates the same block, so the two handlers' lists must stay
	''' identical in content and order.
	''' </summary>
	Private Sub chkDrill_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDrill.Enter
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		
		txtSpecialCode.Text = "*-----------------------------------" & vbCrLf
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPERID=LATHE_DRILLING" & vbCrLf
		If chkDrill(1).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool tip center" & vbCrLf
		End If
		
		If chkDrill(2).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=abs inc" & vbCrLf
		End If
		
		If chkDrill(3).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=coolant" & vbCrLf
		End If
		
		If chkDrill(4).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=spindle range" & vbCrLf
		End If
		
		If chkDrill(5).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=direct rpm" & vbCrLf
		End If
		
		If chkDrill(6).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tool offset" & vbCrLf
		End If
		
		If chkDrill(7).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=turret rotation" & vbCrLf
		End If
		
		If chkDrill(8).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
		End If
		
		If chkDrill(9).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=tapping cycle" & vbCrLf
		End If
		
		If chkDrill(10).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=parts catcher" & vbCrLf
		End If
		
		If chkDrill(11).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=work coord" & vbCrLf
		End If
		
		If chkDrill(12).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=sub work coord" & vbCrLf
		End If
		
		If chkDrill(13).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z tool change" & vbCrLf
		End If
		
		If chkDrill(14).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x tool change" & vbCrLf
		End If
		
		If chkDrill(15).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=z guage length" & vbCrLf
		End If
		
		If chkDrill(16).CheckState Then
			txtSpecialCode.Text = txtSpecialCode.Text & ":OPERLIST=x guage length" & vbCrLf
		End If
		' This closes the block just as the CheckStateChanged handler does.
		txtSpecialCode.Text = txtSpecialCode.Text & ":OPEREND" & vbCrLf
		
	End Sub
	
	Private Sub chkDrill_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDrill.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' GetIndex maps the sending check box back to its position in the chkDrill array. That
		' position is what drives the focus chain below.
		Dim Index As Short = chkDrill.GetIndex(eventSender)
		' KeyAscii holds a character code, and Keys.Return equals 13, the carriage return that
		' pressing Enter produces.
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Return advances focus to the next index, so box 5 goes to box 6. Box 16 wraps back
			' to box 1, and any index outside 1 to 16 does not move focus.
			If Index = 1 Then
				chkDrill(2).Focus()
			End If
			If Index = 2 Then
				chkDrill(3).Focus()
			End If
			If Index = 3 Then
				chkDrill(4).Focus()
			End If
			If Index = 4 Then
				chkDrill(5).Focus()
			End If
			If Index = 5 Then
				chkDrill(6).Focus()
			End If
			If Index = 6 Then
				chkDrill(7).Focus()
			End If
			If Index = 7 Then
				chkDrill(8).Focus()
			End If
			If Index = 8 Then
				chkDrill(9).Focus()
			End If
			If Index = 9 Then
				chkDrill(10).Focus()
			End If
			If Index = 10 Then
				chkDrill(11).Focus()
			End If
			If Index = 11 Then
				chkDrill(12).Focus()
			End If
			If Index = 12 Then
				chkDrill(13).Focus()
			End If
			If Index = 13 Then
				chkDrill(14).Focus()
			End If
			If Index = 14 Then
				chkDrill(15).Focus()
			End If
			If Index = 15 Then
				chkDrill(16).Focus()
			End If
			If Index = 16 Then
				chkDrill(1).Focus()
			End If
		End If
		' The character is written back unchanged, so Return still reaches the check box after
		' focus has moved.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The header text is replaced rather than appended, so txtHeaderCode holds only the single
	''' DUAL_SPINDLE line after this runs.
	''' </summary>
	Private Sub chkDualSpindle_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDualSpindle.CheckStateChanged
		If chkDualSpindle.CheckState Then
			txtHeaderCode.Text = ":DUAL_SPINDLE=TRUE" & vbCrLf
			fraLatheSpindleOperation.Enabled = True
			
			' Rear1 sub-spindle is enabled whenever dual spindle is on. Front1 is added for the
			' 4-, 6- and 8-axis options, Rear2 for the 6- and 8-axis options, and Front2 only for
			' the 8-axis option. These are separate If tests, so each option only adds frames. A
			' frame enabled by an earlier call stays enabled in the checked branch.
			fraRear1SubSpindle.Enabled = True
			If opt4Axis.Checked Then
				fraFront1SubSpindle.Enabled = True
			End If
			
			If opt6Axis.Checked Then
				fraRear2SubSpindle.Enabled = True
				fraFront1SubSpindle.Enabled = True
			End If
			
			If opt8Axis.Checked Then
				fraRear2SubSpindle.Enabled = True
				fraFront1SubSpindle.Enabled = True
				fraFront2SubSpindle.Enabled = True
			End If
			
		Else
			' Turning dual spindle off disables all four sub-spindle frames and the
			' spindle-operation frame, whatever axis option is selected.
			txtHeaderCode.Text = ":DUAL_SPINDLE=FALSE" & vbCrLf
			fraLatheSpindleOperation.Enabled = False
			
			fraRear1SubSpindle.Enabled = False
			fraRear2SubSpindle.Enabled = False
			fraFront1SubSpindle.Enabled = False
			fraFront2SubSpindle.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' This mirrors the CheckStateChanged handler, so entering the box reapplies the frame states
	''' and header for the current axis option.
	''' </summary>
	Private Sub chkDualSpindle_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDualSpindle.Enter
		If chkDualSpindle.CheckState Then
			txtHeaderCode.Text = ":DUAL_SPINDLE=TRUE" & vbCrLf
			fraLatheSpindleOperation.Enabled = True
			
			fraRear1SubSpindle.Enabled = True
			If opt4Axis.Checked Then
				fraFront1SubSpindle.Enabled = True
			End If
			
			If opt6Axis.Checked Then
				fraRear2SubSpindle.Enabled = True
				fraFront1SubSpindle.Enabled = True
			End If
			
			If opt8Axis.Checked Then
				fraRear2SubSpindle.Enabled = True
				fraFront1SubSpindle.Enabled = True
				fraFront2SubSpindle.Enabled = True
			End If
			
		Else
			txtHeaderCode.Text = ":DUAL_SPINDLE=FALSE" & vbCrLf
			fraLatheSpindleOperation.Enabled = False
			
			fraRear1SubSpindle.Enabled = False
			fraRear2SubSpindle.Enabled = False
			fraFront1SubSpindle.Enabled = False
			fraFront2SubSpindle.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' Return moves focus on to txtMaxLine. Other keys pass through, and a NUL character is
	''' suppressed as in the other KeyPress handlers.
	''' </summary>
	Private Sub chkDualSpindle_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkDualSpindle.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			txtMaxLine.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
End Class
