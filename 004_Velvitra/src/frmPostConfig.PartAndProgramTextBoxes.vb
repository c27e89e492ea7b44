' Keeps the setup attribute block shown in txtSetupCode in step with the part and program text
' boxes on the form. Each of the five TextChanged handlers rebuilds the whole block from scratch
' into the shared Setup string. Each one reads every ticked checkbox and its paired text box in
' one fixed order, so the result is the same whichever box fired. Each KeyDown handler turns Enter
' into a move of focus to the checkbox paired with its text box. Because every rebuild uses the
' current state of all boxes, call order does not matter, but a format change must be copied into
' all five builders.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region
	
	''' <summary>
	''' Rebuilds the setup block when the operation text changes, then shows it in txtSetupCode.
	''' </summary>
	Private Sub txtOperationNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtOperationNumber.TextChanged
		
		' Plain assignment, not append, so the block left by an earlier edit is dropped; the five
		' header lines always open the block.
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		' Under Option Strict Off the CheckState enum is converted to Boolean. Unchecked (0) gives
		' False, while Checked (1) and Indeterminate (2) both give True, so an indeterminate box
		' still emits its pair.
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			' The text box value is copied in as is, with nothing trimmed or checked; an empty box
			' still yields a bare ":ATTRLISTDEF=" line after its ATTRLIST line.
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
		' The chord length entry takes its default from txtCoord.
		If chkCoord.CheckState Then
			Setup = Setup & ":ATTRLIST=chord length" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtCoord.Text & vbCrLf
		End If

		' Entries always come out in this fixed order, no matter which box was edited or ticked
		' first, so the output depends only on the current form state.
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
			' This reads the box whose change fired the handler; TextChanged runs after the edit,
			' so the new text is used.
			Setup = Setup & ":ATTRLISTDEF=" & txtOperationNumber.Text & vbCrLf
		End If
		If chkDate.CheckState Then
			Setup = Setup & ":ATTRLIST=date" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtDate.Text & vbCrLf
		End If

		' chkMinMax is read at indices 1 to 6 for x min, x max, y min, y max, z min and z max, in
		' that order.
		If Me.chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If Me.chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If Me.chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If Me.chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If Me.chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If Me.chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If

		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If

		' The three trailer lines are added even when no checkbox is ticked. In that case the
		' block is just the header and trailer, eight lines in all, each ending in CrLf.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf


		' Replaces the preview text outright; Setup keeps the same string until the next rebuild.
		txtSetupCode.Text = Setup

	End Sub
	
	''' <summary>
	''' Lets Enter in the operation box move focus to its checkbox.
	''' </summary>
	Private Sub txtOperationNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtOperationNumber.KeyDown
        ' KeyCode carries no modifier bits, so Shift+Enter or Ctrl+Enter also match the Enter test
        ' below.
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
		' Any other key is left to the text box's normal handling.
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkOperationNumber.Focus()
		End If
		
	End Sub
	
	''' <summary>
	''' Same builder as the operation handler, run when the part name text changes.
	''' </summary>
	Private Sub txtPartName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartName.TextChanged
		
		' For example, with only chkPartName ticked and txtPartName holding "Bracket", the result
		' is the five header lines, ":ATTRLIST=job name", ":ATTRLISTDEF=Bracket" and the three
		' trailer lines: ten lines, each ending in CrLf, the last one included.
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
		' The part name box feeds the entry labelled "job name", not one labelled "part name".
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

		' Each min/max checkbox is paired only with its own text box; index 3, for example, emits
		' "y min" from txtYMin.
		If Me.chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If Me.chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If Me.chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If Me.chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If Me.chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If Me.chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If

		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If

		' The trailer lines never vary, so the tail of the block does not depend on which entries
		' are ticked.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf


		txtSetupCode.Text = Setup

	End Sub
	
	''' <summary>
	''' Lets Enter in the part name box move focus to chkPartName.
	''' </summary>
	Private Sub txtPartName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPartName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
		' The match compares only the key code, so modifier keys held with Enter do not stop the
		' move.
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkPartName.Focus()
		End If
		
	End Sub
	
	''' <summary>
	''' Same builder, run when the part number text changes. Every keystroke rebuilds the whole
	''' string from all boxes, not just this one.
	''' </summary>
	Private Sub txtPartNumber_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartNumber.TextChanged
		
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

		' Unticking chkPartNumber drops both the label and value lines for the part number, even
		' while this box is being typed in.
		If chkPartNumber.CheckState Then
			Setup = Setup & ":ATTRLIST=part number" & vbCrLf
			' The value is taken from the text box as it stands right after the edit.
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

		If Me.chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If Me.chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If Me.chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If Me.chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If Me.chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If Me.chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If

		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If

		' The block always closes with ATTRUSED=1 and ATTRDEFAULT=1 before ":ATTREND".
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf


		txtSetupCode.Text = Setup

	End Sub
	
	''' <summary>
	''' Lets Enter in the part number box move focus to chkPartNumber.
	''' </summary>
	Private Sub txtPartNumber_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtPartNumber.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkPartNumber.Focus()
		End If
		
	End Sub
	
	''' <summary>
	''' Same builder, run when the programmer text changes.
	''' </summary>
	Private Sub txtProgrammer_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProgrammer.TextChanged
		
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
		' The programmer entry sits between company name and operation description; its position
		' does not depend on which handler runs.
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

		If Me.chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If Me.chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If Me.chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If Me.chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If Me.chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		If Me.chkMinMax(6).CheckState Then
			Setup = Setup & ":ATTRLIST=z max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMax.Text & vbCrLf
		End If

		If chkRevision.CheckState Then
			Setup = Setup & ":ATTRLIST=revision" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtRevision.Text & vbCrLf
		End If

		' If any line above is reordered or renamed here, the four other builders need the same
		' change, or the preview will vary with which box was last edited.
		Setup = Setup & ":ATTRUSED=1" & vbCrLf
		Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
		Setup = Setup & ":ATTREND" & vbCrLf


		' Writing to txtSetupCode does not fire any of these handlers, since none of them is wired
		' to that box.
		txtSetupCode.Text = Setup

	End Sub
	
	''' <summary>
	''' Lets Enter in the programmer box move focus to chkProgrammer.
	''' </summary>
	Private Sub txtProgrammer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProgrammer.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkProgrammer.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Same builder, run when the program name text changes.
	''' </summary>
	Private Sub txtProName_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProName.TextChanged
		
		Setup = "*-----------------------------------" & vbCrLf
		Setup = Setup & ":ATTRNAME=setup" & vbCrLf
		Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
		Setup = Setup & ":ATTRSEL=N" & vbCrLf
		Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf
		If chkSetupProNum.CheckState Then
			Setup = Setup & ":ATTRLIST=program number" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtSetupProDefault.Text & vbCrLf
		End If
		' txtProName feeds the entry labelled "program id" and comes second, right after program
		' number.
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
		' The chord length pair appears only when chkCoord is ticked. With an empty txtCoord it
		' still adds two lines, the second a bare ":ATTRLISTDEF=".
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

		If Me.chkMinMax(1).CheckState Then
			Setup = Setup & ":ATTRLIST=x min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMin.Text & vbCrLf
		End If
		If Me.chkMinMax(2).CheckState Then
			Setup = Setup & ":ATTRLIST=x max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtXMax.Text & vbCrLf
		End If
		If Me.chkMinMax(3).CheckState Then
			Setup = Setup & ":ATTRLIST=y min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMin.Text & vbCrLf
		End If
		If Me.chkMinMax(4).CheckState Then
			Setup = Setup & ":ATTRLIST=y max" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtYMax.Text & vbCrLf
		End If
		If Me.chkMinMax(5).CheckState Then
			Setup = Setup & ":ATTRLIST=z min" & vbCrLf
			Setup = Setup & ":ATTRLISTDEF=" & txtZMin.Text & vbCrLf
		End If
		' Index 6 is the last min/max box read; with all six ticked they add twelve lines between
		' the date and revision entries.
		If Me.chkMinMax(6).CheckState Then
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


		' The preview is rebuilt in full on each change of this box.
		txtSetupCode.Text = Setup

	End Sub
	
	''' <summary>
	''' Lets Enter in the program name box move focus to chkProName.
	''' </summary>
	Private Sub txtProName_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtProName.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Enter Then
			chkProName.Focus()
		End If
	End Sub
End Class
