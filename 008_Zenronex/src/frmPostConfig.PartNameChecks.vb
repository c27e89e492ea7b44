' These handlers keep the part-name and part-number check boxes in step with their default-value
' text boxes and with one cmdCode button each, then rebuild the whole "setup" attribute block
' shown in txtSetupCode. Each rebuild starts from an empty block and writes a fixed header. It
' then appends an ATTRLIST/ATTRLISTDEF pair for every ticked option in a fixed order, and closes
' with a fixed footer. The block is assembled in the Setup variable and copied to txtSetupCode at
' the end. The text box for the box that changed is updated before the rebuild, so the block
' already shows the new default. The key handlers move focus away from the part-name box on arrow
' and Enter keys.
Option Strict Off
Option Explicit On
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs on every change of chkPartName's state, whether the user clicks it or code sets it.
	''' cmdCode(117) is enabled only while the box is ticked.
	''' </summary>
	Private Sub chkPartName_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.CheckStateChanged
		' Option Strict Off lets CheckState be used as a Boolean here: Unchecked (0) is False,
		' while Checked (1) and Indeterminate (2) are both True, so an indeterminate box counts as
		' ticked throughout this file.
		If chkPartName.CheckState Then
			cmdCode(117).Enabled = True
			' Ticking always overwrites whatever txtPartName held with "1". Unticking clears it,
			' so a later re-tick never brings back an earlier value.
			txtPartName.Text = "1"
		Else
			cmdCode(117).Enabled = False
			txtPartName.Text = ""
		End If
		
		' Assigning rather than appending throws away the previous block, so the result depends
		' only on the current check boxes and text boxes. The asterisk line is a separator,
		' followed by the fixed name, type, selection and title fields.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Pairs are appended in this fixed order (program number down to revision), regardless of
		' the order the boxes were ticked. Each ATTRLISTDEF takes its text box verbatim, so an
		' empty box gives ":ATTRLISTDEF=" with nothing after it. For example, if only this box is
		' ticked and txtSetupProDefault holds "100", the block is the header, then
		' ":ATTRLIST=program number" and ":ATTRLISTDEF=100", then the footer.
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
		' The chord length entry takes its default from txtCoord.
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If
		' The first rear group's Z presets are written with "z" labels and its X presets with "x"
		' labels. Main and sub versions each get their own entry.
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
		
		' The first front group's Z presets are written with "w" labels and its X presets with "u"
		' labels, not with z and x.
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
		' The second rear and front groups repeat the same four presets with a "rear2" or "front2"
		' prefix. The front2 entries keep the w/u naming.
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
		' The job name default comes from txtPartName, which was set just above. A freshly ticked
		' box therefore contributes ":ATTRLISTDEF=1".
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
		' The footer is added whatever is ticked. With no option ticked, the block is just the
		' header lines followed by these three lines.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf
		' The text box is replaced wholesale, so any hand edits made in txtSetupCode are lost on
		' the next rebuild from any of these handlers.
		txtSetupCode.Text = Setup
	End Sub
	
	Private Sub chkPartName_ContextMenuChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPartName.ContextMenuChanged
		
		
	End Sub
	
    ''' <summary>
    ''' This runs when the box gains focus, not when its state changes. Merely tabbing or clicking
    ''' onto it rebuilds the block. When ticked, txtPartName is set to "1" only if it is empty, so
    ''' a default typed earlier is kept; when unticked, txtPartName is cleared.
    ''' </summary>
    Private Sub chkPartName_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartName.Enter
		
		If chkPartName.CheckState Then
			cmdCode(117).Enabled = True
			' The guard keeps a non-empty default and only fills an empty one with "1". Because of
			' this, focusing the box after typing a default does not reset it.
			If txtPartName.Text = "" Then txtPartName.Text = "1"
		Else
			cmdCode(117).Enabled = False
			txtPartName.Text = ""
		End If
		
		' This block text is identical to the one in the CheckStateChanged handlers. When adding,
		' renaming or reordering an option, all copies must change together, or the block will
		' look different depending on which event rebuilt it last.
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
		' Writing the block on focus means txtSetupCode reflects the current text boxes even if
		' they were edited since the last state change.
		txtSetupCode.Text = Setup
		
	End Sub
	
    ''' <summary>
    ''' Arrow keys on the check box are used for navigation rather than passed on for their usual
    ''' effect on focus order.
    ''' </summary>
    Private Sub chkPartName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles chkPartName.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		' Keys.Shift, Keys.Control and Keys.Alt are the bits 0x10000, 0x20000 and 0x40000 of
		' KeyData, so integer division leaves a modifier mask. For example, Ctrl+Shift+A gives
		' KeyData 0x30041, and 0x30041 \ 0x10000 = 3.
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The Up and Down arrow keys hand focus to the text box; any other key leaves
		' focus on the check box.
		If KeyCode = System.Windows.Forms.Keys.Up Or KeyCode = System.Windows.Forms.Keys.Down Then txtPartName.Focus()
	End Sub
	
    Private Sub chkPartName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles chkPartName.KeyPress
		' The character is turned into its code so it can be compared with Keys.Return. That value
		' is 13, the same as the carriage-return character, so pressing Enter sends focus on to
		' chkCustomerName, the entry that follows job name in the block.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = System.Windows.Forms.Keys.Return Then chkCustomerName.Focus()
		' The character is written back unchanged. Only a key whose code is 0 is then marked
		' handled, so every other key, including Enter, still reaches the check box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
    ''' <summary>
    ''' Mirrors the part-name handler, but drives cmdCode(116) and txtPartNumber. As there, ticking
    ''' always sets the default to "1" and unticking clears it.
    ''' </summary>
    Private Sub chkPartNumber_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkPartNumber.CheckStateChanged
		
		' As above, an indeterminate state is treated the same as ticked, so cmdCode(116) is
		' enabled and the default is set.
		If chkPartNumber.CheckState Then
			cmdCode(116).Enabled = True
			txtPartNumber.Text = "1"
		Else
			cmdCode(116).Enabled = False
			txtPartNumber.Text = ""
		End If
		
		' The rebuild is the same as in the part-name handlers, so the whole block is regenerated
		' here too, not just the part number entry.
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
		' The part number entry comes just before job name. Its default is the txtPartNumber value
		' set at the top of this handler, so a newly ticked box gives ":ATTRLISTDEF=1".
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
		' Whichever of these handlers ran last determines the text in txtSetupCode. Since every
		' handler builds the same block from the same controls, the result depends only on the
		' form's current state.
		txtSetupCode.Text = Setup
		
	End Sub
	
End Class
