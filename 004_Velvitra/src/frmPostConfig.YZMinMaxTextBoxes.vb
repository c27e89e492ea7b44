' Keeps the setup attribute block shown in txtSetupCode in step with the Y and Z minimum and
' maximum text boxes. On Enter, focus moves from each of those boxes to its matching chkMinMax
' checkbox. Each TextChanged handler rebuilds the whole block from scratch into the shared Setup
' variable, reading every include checkbox and its paired text box in one fixed order, then copies
' the finished string into txtSetupCode. The four rebuild handlers give identical output for
' identical form state, so which box changed only decides when the rebuild runs, not what it
' writes.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Runs on every change to txtYMax, including changes made in code, since WinForms raises
    ''' TextChanged for any assignment to Text. The first assignment replaces Setup rather than
    ''' appending to it, so entries for checkboxes cleared since the last rebuild disappear instead
    ''' of piling up.
    ''' </summary>
    Private Sub txtYMax_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYMax.TextChanged
        'Setup On Change
        Setup = "*-----------------------------------" & vbCrLf
        ' Together with the separator just written, these four header lines are always emitted, so
        ' even with no box checked the block still has a name, type, selection flag and title
        ' before the footer.
        Setup = Setup & ":ATTRNAME=setup" & vbCrLf
        Setup = Setup & ":ATTRTYPE=LIST" & vbCrLf
        Setup = Setup & ":ATTRSEL=N" & vbCrLf
        Setup = Setup & ":ATTRTITLE=Setup" & vbCrLf

        ' With Option Strict Off the CheckState enum converts to Boolean: Unchecked is 0 and tests
        ' false, while Checked (1) and Indeterminate (2) both test true, so a greyed checkbox
        ' still adds its entry.
        If chkSetupProNum.CheckState Then
            Setup = Setup & ":ATTRLIST=program number" & vbCrLf
            ' Each entry is a pair of lines, the ATTRLIST label followed by ATTRLISTDEF with the
            ' paired text box content appended as typed. An empty box yields the bare key
            ' ":ATTRLISTDEF=", and a line break typed into a multiline box would split the value
            ' across lines.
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


        ' The order of these If blocks is the order entries appear in the output: program number
        ' through date, then the six coordinate limits, then revision. Reordering the blocks
        ' reorders the list in txtSetupCode.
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

        ' chkMinMax is indexed from 1 here: 1 and 2 guard x min and x max, 3 and 4 y min and y
        ' max, 5 and 6 z min and z max. The KeyDown handlers below use the same numbering.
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

        ' Worked example: with only chkMinMax(4) checked and txtYMax holding 12.5, the block has
        ' ten lines: separator, four header lines, ":ATTRLIST=y max", ":ATTRLISTDEF=12.5", then
        ' the three footer lines. With nothing checked it has eight.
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

        ' The footer always sets ATTRUSED and ATTRDEFAULT to 1 and closes with ATTREND, whatever
        ' was checked above.
        Setup = Setup & ":ATTRUSED=1" & vbCrLf
        Setup = Setup & ":ATTRDEFAULT=1" & vbCrLf
        Setup = Setup & ":ATTREND" & vbCrLf
        ' The display is assigned once, after the whole string is built, so txtSetupCode never
        ' shows a partial block.
        txtSetupCode.Text = Setup

    End Sub

    ''' <summary>
    ''' Lets the user confirm a typed Y maximum with Enter and land on the checkbox that decides
    ''' whether that value is included.
    ''' </summary>
    Private Sub txtYMax_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtYMax.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        ' KeyCode carries the key without its modifier bits, so Shift+Enter or Ctrl+Enter also
        ' pass this test.
        If KeyCode = Keys.Enter Then
            ' Index 4 is the y max checkbox, matching the entry this box feeds.
            chkMinMax(4).Focus()
        End If
    End Sub


    ''' <summary>
    ''' Same rebuild as the txtYMax handler, triggered by edits to the Y minimum. Keeping the
    ''' handlers identical matters because whichever one ran last owns the contents of Setup and
    ''' txtSetupCode.
    ''' </summary>
    Private Sub txtYMin_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtYMin.TextChanged
        'Setup On Change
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

        ' This is the entry fed by the box whose change raised this event. Because chkMinMax(3) is
        ' read fresh each time, editing txtYMin while that box is unchecked still rebuilds the
        ' block but leaves y min out of it.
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
        ' Any hand edit to txtSetupCode is overwritten here, because the block is regenerated from
        ' the checkboxes and text boxes rather than patched.
        txtSetupCode.Text = Setup

    End Sub

    ''' <summary>
    ''' Enter in the Y minimum box moves focus to chkMinMax(3), the y min checkbox.
    ''' </summary>
    Private Sub txtYMin_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtYMin.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = Keys.Enter Then
            chkMinMax(3).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Rebuild triggered by the Z maximum box. Its own value lands near the end of the block, after
    ''' z min and before revision.
    ''' </summary>
    Private Sub txtZMax_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZMax.TextChanged
        'Setup On Change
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

        ' For example, with chkMinMax(5) and chkMinMax(6) checked, txtZMin holding 0 and txtZMax
        ' holding 40, the z min pair ":ATTRLIST=z min" and ":ATTRLISTDEF=0" is written first. This
        ' block then adds ":ATTRLIST=z max" and ":ATTRLISTDEF=40" right after it.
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
    ''' Enter in the Z maximum box moves focus to chkMinMax(6), the z max checkbox.
    ''' </summary>
    Private Sub txtZMax_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtZMax.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = Keys.Enter Then
            chkMinMax(6).Focus()
        End If
    End Sub


    ''' <summary>
    ''' Rebuild triggered by the Z minimum box. Its output matches the other three handlers for the
    ''' same form state.
    ''' </summary>
    Private Sub txtZMin_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtZMin.TextChanged
        'Setup On Change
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

        ' The z min value is read from txtZMin at rebuild time, so it is whatever that box holds
        ' after the edit that raised this event.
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
        ' Assigning txtSetupCode.Text raises that control's own TextChanged, not any of the four
        ' handlers in this file, so the rebuild does not re-enter itself.
        txtSetupCode.Text = Setup

    End Sub

    ''' <summary>
    ''' Same Enter-to-checkbox step as for the other three limit boxes, so all four can be filled
    ''' and confirmed from the keyboard.
    ''' </summary>
    Private Sub txtZMin_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles txtZMin.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = Keys.Enter Then
            ' Index 5 is the z min checkbox, matching the entry this box feeds.
            chkMinMax(5).Focus()
        End If
    End Sub


End Class
