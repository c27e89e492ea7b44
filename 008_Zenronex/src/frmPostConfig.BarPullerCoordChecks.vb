' Builds two text blocks from the form's check boxes and text fields. The first is a bar puller
' operation list, shown in txtOptionalCode. The second is a setup attribute list, shown in
' txtSetupCode. Each block is rebuilt from scratch on every call by reading every relevant
' control, so the output depends only on the form's state at that moment, not on which box raised
' the event. The bar puller handlers read the chkBar control array, indexes 1 to 15. The
' coordinate handlers build the form-level Setup string before copying it into txtSetupCode.
' Pressing Enter on these boxes moves focus along a fixed chain.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs when any box in the chkBar array changes. It reads all fifteen boxes rather than just
	''' the sender, so the block always reflects the full current selection.
	''' </summary>
	Private Sub chkBar_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBar.CheckStateChanged
		Dim Index As Short = chkBar.GetIndex(eventSender)
        ' Assigning instead of appending throws away the previous block, so repeated events never
        ' duplicate lines.
        txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
        ' The separator, the OPERID line and the closing OPEREND line are written even when
        ' nothing is ticked. In that case the block is just those three lines.
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Bar Puller" & vbCrLf
        ' Under Option Strict Off, CheckState converts to Boolean. Unchecked (0) is false, while
        ' Checked and Indeterminate are both true, so an indeterminate box is listed too. Entries
        ' come out in index order, not in the order they were ticked. For example, ticking box 6
        ' and then box 1 still puts "bar x rapid" before "bar feed".
        If chkBar(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x rapid" & vbCrLf
        If chkBar(2).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x depth" & vbCrLf
        If chkBar(3).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z rapid" & vbCrLf
        If chkBar(4).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z depth" & vbCrLf
        If chkBar(5).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z pullout" & vbCrLf
        If chkBar(6).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar feed" & vbCrLf
        If chkBar(7).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar tool" & vbCrLf
        If chkBar(8).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar dwell" & vbCrLf
        If chkBar(9).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar type" & vbCrLf
        ' Indexes 10 to 15 add turret, chuck and tool change entries that have no "bar" prefix,
        ' but they belong to the same Bar Puller block.
        If chkBar(10).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If chkBar(11).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If chkBar(12).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If chkBar(13).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkBar(14).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If chkBar(15).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x guage length" & vbCrLf
        ' The terminator is always the last line, so each block ends with ":OPEREND" followed by
        ' CR LF.
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Repeats the CheckStateChanged rebuild when focus enters a box, so txtOptionalCode shows the
	''' current selection even if no state changed. The OPERLIST lines here must stay identical to
	''' the other handler, or the output will depend on which event fired last.
	''' </summary>
	Private Sub chkBar_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBar.Enter
		Dim Index As Short = chkBar.GetIndex(eventSender)
        txtOptionalCode.Text = "*-----------------------------------" & vbCrLf
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPERID=Bar Puller" & vbCrLf
        If chkBar(1).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x rapid" & vbCrLf
        If chkBar(2).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar x depth" & vbCrLf
        If chkBar(3).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z rapid" & vbCrLf
        If chkBar(4).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z depth" & vbCrLf
        If chkBar(5).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar z pullout" & vbCrLf
        If chkBar(6).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar feed" & vbCrLf
        If chkBar(7).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar tool" & vbCrLf
        If chkBar(8).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar dwell" & vbCrLf
        If chkBar(9).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=bar type" & vbCrLf
        If chkBar(10).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=turret rotation" & vbCrLf
        If chkBar(11).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=chuck pressure" & vbCrLf
        If chkBar(12).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z tool change" & vbCrLf
        If chkBar(13).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x tool change" & vbCrLf
        If chkBar(14).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=z guage length" & vbCrLf
        If chkBar(15).CheckState Then txtOptionalCode.Text = txtOptionalCode.Text & ":OPERLIST=x guage length" & vbCrLf
        txtOptionalCode.Text = txtOptionalCode.Text & ":OPEREND" & vbCrLf
	End Sub
	
	''' <summary>
	''' Turns the Enter key into a focus move along the chkBar array, running 1 to 15 and then back
	''' to 1.
	''' </summary>
	Private Sub chkBar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkBar.KeyPress
		' Keys.Return has the value 13, which is the carriage return code that KeyChar carries
		' when Enter is pressed. That is why the numeric comparison on the next lines works.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = chkBar.GetIndex(eventSender)
		If KeyAscii = System.Windows.Forms.Keys.Return Then
			' Only one of these tests can match, because Index is a single value. Each line moves
			' focus exactly one box forward.
			If Index = 1 Then chkBar(2).Focus()
			If Index = 2 Then chkBar(3).Focus()
            If Index = 3 Then chkBar(4).Focus()
            If Index = 4 Then chkBar(5).Focus()
            If Index = 5 Then chkBar(6).Focus()
            If Index = 6 Then chkBar(7).Focus()
            If Index = 7 Then chkBar(8).Focus()
            If Index = 8 Then chkBar(9).Focus()
            If Index = 9 Then chkBar(10).Focus()
            If Index = 10 Then chkBar(11).Focus()
            If Index = 11 Then chkBar(12).Focus()
            If Index = 12 Then chkBar(13).Focus()
            If Index = 13 Then chkBar(14).Focus()
            If Index = 14 Then chkBar(15).Focus()
			' Box 15 wraps to box 1, so pressing Enter repeatedly cycles through the array without
			' leaving it.
			If Index = 15 Then chkBar(1).Focus()
		End If
		' KeyAscii is not changed in this method, so the same character is written back. Handled
		' becomes True only when the key's own code is 0.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Ticking the coordinate box always writes ".01" into txtCoord, replacing any edited value.
    ''' Unticking clears it. After that, the whole setup attribute block is rebuilt.
    ''' </summary>
    Private Sub chkCoord_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.CheckStateChanged
        If chkCoord.CheckState Then
            txtCoord.Text = ".01"
        Else
            txtCoord.Text = ""
        End If
        'Coord section of the setup is greater in size than other screens so it is done here
        '.01 - Coordinates are to the hundredths place,  .001 - Coordinates are to the thousandths place (default),
        '.0001- Coordinates are to the ten-thousandths place, .00001 - Coordinates are to the hundred-thousandths place (machine is most likely Swiss)

        Setup = "*-----------------------------------" & vbCrLf
        ' These four header lines are always written before any entries, whatever is ticked.
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf

        ' Each ticked box adds a pair of lines: the ATTRLIST name, then ATTRLISTDEF holding the
        ' text box contents as typed. An empty text box produces ":ATTRLISTDEF=" with nothing
        ' after it. Pairs always appear in this fixed order, whatever order the boxes were ticked
        ' in.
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
        ' The chord length default comes from txtCoord, which was set just above. Coming through
        ' this handler, a ticked box therefore always gives ":ATTRLISTDEF=.01".
        If chkCoord.CheckState Then
            Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
            Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
        End If

        ' The first rear set is listed under z and x names. The first front set, just below, is
        ' listed under w and u. For example, txtFront1MainZPreset is written as "w preset" and
        ' txtFront1MainXPreset as "u preset".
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

        ' The front Z and X boxes map to the w and u names, not to z and x. Renaming either side
        ' breaks this pairing.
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

        ' The second rear and front sets carry "rear2" and "front2" prefixes, so their names stay
        ' distinct from the first set's.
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

        ' The remaining entries are job and identification fields. Each follows the same
        ' ticked-box-then-text pattern.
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

        ' These trailer lines are always appended. With no boxes ticked, the block is the header
        ' plus ATTRUSED, ATTRDEFAULT and ATTREND.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The finished string stays in the form-level Setup variable and is also shown here. For
        ' example, with only chkCoord ticked the block is: separator, ATTRNAME=setup,
        ' ATTRTYPE=LIST, ATTRSEL=N, ATTRTITLE=Setup, ATTRLIST=chord length, ATTRLISTDEF=.01,
        ' ATTRUSED=1, ATTRDEFAULT=1, ATTREND.
        txtSetupCode.Text = Setup
    End Sub
	
    ''' <summary>
    ''' Runs the same rebuild as chkCoord_CheckStateChanged when the box gains focus. When ticked,
    ''' txtCoord is set to ".01" only if it is empty, so tabbing onto the box keeps an edited
    ''' chord length. Both copies must be changed together, or the block will differ depending on
    ''' which event fired last.
    ''' </summary>
    Private Sub chkCoord_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCoord.Enter
        ' When the box is unticked, txtCoord is cleared here just as in the state change handler.
        ' Any value typed while the box was unticked is dropped as soon as the box gains focus.
        If chkCoord.CheckState Then
            If txtCoord.Text = "" Then txtCoord.Text = ".01"
        Else
            txtCoord.Text = ""
        End If
        'Coord section of the setup is greater in size than other screens so it is done here
        '.01 - Coordinates are to the hundredths place,  .001 - Coordinates are to the thousandths place (default),
        '.0001- Coordinates are to the ten-thousandths place, .00001 - Coordinates are to the hundred-thousandths place (machine is most likely Swiss)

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
        ' On this path txtCoord can hold a user-edited chord length, unlike the state change path,
        ' where it is always ".01" at this point.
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

        ' The trailer and its order must match the state change handler, because both write the
        ' same txtSetupCode.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' Overwrites whatever the state change handler last put there, so the most recent event
        ' decides the shown block.
        txtSetupCode.Text = Setup
    End Sub
	
    ''' <summary>
    ''' Only handles the Enter key. Every other key passes through unchanged.
    ''' </summary>
    Private Sub chkCoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkCoord.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Enter jumps focus from the coordinate box directly to chkProgrammer, skipping the preset
        ' boxes that follow it in the setup order.
        If KeyAscii = System.Windows.Forms.Keys.Return Then chkProgrammer.Focus()
        ' Writes back the unchanged character. Handled is set only for a key code of 0, the same
        ' pattern used in chkBar_KeyPress.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
